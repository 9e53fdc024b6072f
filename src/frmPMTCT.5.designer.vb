Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.TableLayoutPanel1.Controls.Add(Me.LD8Total_Total, 4, 53)
        Me.TableLayoutPanel1.Controls.Add(Me.Label256, 1, 53)
        Me.TableLayoutPanel1.Controls.Add(Me.Label259, 0, 57)
        Me.TableLayoutPanel1.Controls.Add(Me.Label261, 0, 56)
        Me.TableLayoutPanel1.Controls.Add(Me.Label263, 0, 55)
        Me.TableLayoutPanel1.Controls.Add(Me.Label265, 0, 54)
        Me.TableLayoutPanel1.Controls.Add(Me.Label254, 1, 54)
        Me.TableLayoutPanel1.Controls.Add(Me.Label252, 1, 55)
        Me.TableLayoutPanel1.Controls.Add(Me.Label250, 1, 56)
        Me.TableLayoutPanel1.Controls.Add(Me.Label248, 1, 57)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8f_U20, 2, 55)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8g_U20, 2, 56)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8h_U20, 2, 57)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8f_G20, 3, 55)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8g_G20, 3, 56)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8h_G20, 3, 57)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8f_Total, 4, 55)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8g_Total, 4, 56)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8h_Total, 4, 57)
        Me.TableLayoutPanel1.Controls.Add(Me.Label245, 0, 58)
        Me.TableLayoutPanel1.Controls.Add(Me.Label244, 1, 58)
        Me.TableLayoutPanel1.Controls.Add(Me.Label242, 1, 59)
        Me.TableLayoutPanel1.Controls.Add(Me.Label243, 0, 59)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9a_U20, 2, 59)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9a_G20, 3, 59)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9a_Total, 4, 59)
        Me.TableLayoutPanel1.Controls.Add(Me.Label241, 0, 60)
        Me.TableLayoutPanel1.Controls.Add(Me.Label240, 1, 60)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9b_U20, 2, 60)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9b_G20, 3, 60)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9b_Total, 4, 60)
        Me.TableLayoutPanel1.Controls.Add(Me.Label239, 0, 61)
        Me.TableLayoutPanel1.Controls.Add(Me.Label238, 1, 61)
        Me.TableLayoutPanel1.Controls.Add(Me.Label237, 0, 62)
        Me.TableLayoutPanel1.Controls.Add(Me.Label236, 1, 62)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9c_U20, 2, 61)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9c_G20, 3, 61)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9c_Total, 4, 61)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9d_U20, 2, 62)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9d_G20, 3, 62)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9d_Total, 4, 62)
        Me.TableLayoutPanel1.Controls.Add(Me.Label235, 0, 63)
        Me.TableLayoutPanel1.Controls.Add(Me.Label234, 1, 63)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9e_U20, 2, 63)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9e_G20, 3, 63)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9e_Total, 4, 63)
        Me.TableLayoutPanel1.Controls.Add(Me.Label233, 0, 64)
        Me.TableLayoutPanel1.Controls.Add(Me.Label232, 1, 64)
        Me.TableLayoutPanel1.Controls.Add(Me.Label231, 0, 65)
        Me.TableLayoutPanel1.Controls.Add(Me.Label230, 1, 65)
        Me.TableLayoutPanel1.Controls.Add(Me.Label225, 1, 66)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9f_U20, 2, 64)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9f_G20, 3, 64)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9f_Total, 4, 64)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9g_U20, 2, 65)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9g_G20, 3, 65)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9g_Total, 4, 65)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9Total_U20, 2, 66)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9Total_G20, 3, 66)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9Total_Total, 4, 66)
        Me.TableLayoutPanel1.Controls.Add(Me.Label226, 0, 67)
        Me.TableLayoutPanel1.Controls.Add(Me.Label223, 1, 67)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9h_U20, 2, 67)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9h_G20, 3, 67)
        Me.TableLayoutPanel1.Controls.Add(Me.LD9h_Total, 4, 67)
        Me.TableLayoutPanel1.Controls.Add(Me.Label222, 0, 68)
        Me.TableLayoutPanel1.Controls.Add(Me.Label221, 1, 68)
        Me.TableLayoutPanel1.Controls.Add(Me.Label219, 1, 69)
        Me.TableLayoutPanel1.Controls.Add(Me.Label220, 0, 69)
        Me.TableLayoutPanel1.Controls.Add(Me.Label218, 0, 70)
        Me.TableLayoutPanel1.Controls.Add(Me.Label217, 1, 70)
        Me.TableLayoutPanel1.Controls.Add(Me.Label215, 1, 71)
        Me.TableLayoutPanel1.Controls.Add(Me.Label216, 0, 71)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10a_U20, 2, 69)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10b_U20, 2, 70)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10c_U20, 2, 71)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10a_G20, 3, 69)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10b_G20, 3, 70)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10c_G20, 3, 71)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10a_Total, 4, 69)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10b_Total, 4, 70)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10c_Total, 4, 71)
        Me.TableLayoutPanel1.Controls.Add(Me.Label214, 0, 72)
        Me.TableLayoutPanel1.Controls.Add(Me.Label213, 1, 72)
        Me.TableLayoutPanel1.Controls.Add(Me.Label212, 0, 73)
        Me.TableLayoutPanel1.Controls.Add(Me.Label58, 1, 73)
        Me.TableLayoutPanel1.Controls.Add(Me.Label55, 1, 74)
        Me.TableLayoutPanel1.Controls.Add(Me.Label57, 0, 74)
        Me.TableLayoutPanel1.Controls.Add(Me.Label53, 1, 75)
        Me.TableLayoutPanel1.Controls.Add(Me.Label54, 0, 75)
        Me.TableLayoutPanel1.Controls.Add(Me.Label51, 1, 76)
        Me.TableLayoutPanel1.Controls.Add(Me.Label49, 1, 77)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10d_U20, 2, 72)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10e_U20, 2, 73)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10f_U20, 2, 74)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10g_U20, 2, 75)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10Total_U20, 2, 76)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10h_U20, 2, 77)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10d_G20, 3, 72)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10e_G20, 3, 73)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10f_G20, 3, 74)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10g_G20, 3, 75)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10Total_G20, 3, 76)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10h_G20, 3, 77)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10d_Total, 4, 72)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10e_Total, 4, 73)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10f_Total, 4, 74)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10g_Total, 4, 75)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10Total_Total, 4, 76)
        Me.TableLayoutPanel1.Controls.Add(Me.LD10h_Total, 4, 77)
        Me.TableLayoutPanel1.Controls.Add(Me.Label52, 0, 77)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 0, 78)
        Me.TableLayoutPanel1.Controls.Add(Me.Label47, 1, 78)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 0, 79)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 1, 79)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 0, 80)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 1, 80)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 81)
        Me.TableLayoutPanel1.Controls.Add(Me.Label41, 1, 81)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11a_U20, 2, 79)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11a_G20, 3, 79)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11a_Total, 4, 79)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11b_U20, 2, 80)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11b_G20, 3, 80)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11b_Total, 4, 80)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11c_U20, 2, 81)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11c_G20, 3, 81)
        Me.TableLayoutPanel1.Controls.Add(Me.LD11c_Total, 4, 81)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 1, 82)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 0, 83)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 1, 83)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12a_U20, 2, 83)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12a_G20, 3, 83)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12a_Total, 4, 83)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12b_U20, 2, 84)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12b_G20, 3, 84)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12b_Total, 4, 84)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12c_U20, 2, 85)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12c_G20, 3, 85)
        Me.TableLayoutPanel1.Controls.Add(Me.LD12c_Total, 4, 85)
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 0, 84)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 1, 84)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 1, 85)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 0, 85)
        Me.TableLayoutPanel1.Controls.Add(Me.LD3a_U20, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.LD3a_G20, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.LD3a_Total, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5d_U20, 2, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5d_G20, 3, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.LD5d_Total, 4, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6b_U20, 2, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6b_G20, 3, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6b_Total, 4, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6c_U20, 2, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6c_G20, 3, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6c_Total, 4, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6d_U20, 2, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6d_G20, 3, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6d_Total, 4, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6e_U20, 2, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6e_G20, 3, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6e_Total, 4, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6f_U20, 2, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6f_G20, 3, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6f_Total, 4, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6g_U20, 2, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6g_G20, 3, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6g_Total, 4, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6h_U20, 2, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6h_G20, 3, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.LD6h_Total, 4, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8e_U20, 2, 54)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8c_U20, 2, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8e_G20, 3, 54)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8c_G20, 3, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8e_Total, 4, 54)
        Me.TableLayoutPanel1.Controls.Add(Me.LD8c_Total, 4, 51)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4e_U20, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4e_G20, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4e_Total, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4f_U20, 2, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4f_G20, 3, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4f_Total, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4g_U20, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4g_G20, 3, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.LD4g_Total, 4, 20)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 84
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1276, 3402)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'LD8b_Total
        '
        Me.LD8b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8b_Total.Location = New System.Drawing.Point(1160, 1969)
        Me.LD8b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8b_Total.Name = "LD8b_Total"
        Me.LD8b_Total.ReadOnly = True
        Me.LD8b_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD8b_Total.TabIndex = 1426
        Me.LD8b_Total.TabStop = False
        Me.LD8b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8b_G20
        '
        Me.LD8b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8b_G20.Location = New System.Drawing.Point(1045, 1969)
        Me.LD8b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8b_G20.Name = "LD8b_G20"
        Me.LD8b_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD8b_G20.TabIndex = 1425
        Me.LD8b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8b_U20
        '
        Me.LD8b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8b_U20.Location = New System.Drawing.Point(930, 1969)
        Me.LD8b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8b_U20.Name = "LD8b_U20"
        Me.LD8b_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD8b_U20.TabIndex = 1424
        Me.LD8b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8a_Total
        '
        Me.LD8a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8a_Total.Location = New System.Drawing.Point(1160, 1930)
        Me.LD8a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8a_Total.Name = "LD8a_Total"
        Me.LD8a_Total.ReadOnly = True
        Me.LD8a_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD8a_Total.TabIndex = 1423
        Me.LD8a_Total.TabStop = False
        Me.LD8a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8a_G20
        '
        Me.LD8a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8a_G20.Location = New System.Drawing.Point(1045, 1930)
        Me.LD8a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8a_G20.Name = "LD8a_G20"
        Me.LD8a_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD8a_G20.TabIndex = 1422
        Me.LD8a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD8a_U20
        '
        Me.LD8a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD8a_U20.Location = New System.Drawing.Point(930, 1930)
        Me.LD8a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD8a_U20.Name = "LD8a_U20"
        Me.LD8a_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD8a_U20.TabIndex = 1421
        Me.LD8a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5c_Total
        '
        Me.LD5c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5c_Total.Location = New System.Drawing.Point(1160, 994)
        Me.LD5c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5c_Total.Name = "LD5c_Total"
        Me.LD5c_Total.ReadOnly = True
        Me.LD5c_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5c_Total.TabIndex = 1360
        Me.LD5c_Total.TabStop = False
        Me.LD5c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5c_G20
        '
        Me.LD5c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5c_G20.Location = New System.Drawing.Point(1045, 994)
        Me.LD5c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5c_G20.Name = "LD5c_G20"
        Me.LD5c_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5c_G20.TabIndex = 1359
        Me.LD5c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5c_U20
        '
        Me.LD5c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5c_U20.Location = New System.Drawing.Point(930, 994)
        Me.LD5c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5c_U20.Name = "LD5c_U20"
        Me.LD5c_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5c_U20.TabIndex = 1358
        Me.LD5c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5b_Total
        '
        Me.LD5b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5b_Total.Location = New System.Drawing.Point(1160, 955)
        Me.LD5b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5b_Total.Name = "LD5b_Total"
        Me.LD5b_Total.ReadOnly = True
        Me.LD5b_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5b_Total.TabIndex = 1357
        Me.LD5b_Total.TabStop = False
        Me.LD5b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5b_G20
        '
        Me.LD5b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5b_G20.Location = New System.Drawing.Point(1045, 955)
        Me.LD5b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5b_G20.Name = "LD5b_G20"
        Me.LD5b_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5b_G20.TabIndex = 1356
        Me.LD5b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5b_U20
        '
        Me.LD5b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5b_U20.Location = New System.Drawing.Point(930, 955)
        Me.LD5b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5b_U20.Name = "LD5b_U20"
        Me.LD5b_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5b_U20.TabIndex = 1355
        Me.LD5b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5a_Total
        '
        Me.LD5a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5a_Total.Location = New System.Drawing.Point(1160, 916)
        Me.LD5a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5a_Total.Name = "LD5a_Total"
        Me.LD5a_Total.ReadOnly = True
        Me.LD5a_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD5a_Total.TabIndex = 1354
        Me.LD5a_Total.TabStop = False
        Me.LD5a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5a_G20
        '
        Me.LD5a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5a_G20.Location = New System.Drawing.Point(1045, 916)
        Me.LD5a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5a_G20.Name = "LD5a_G20"
        Me.LD5a_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD5a_G20.TabIndex = 1353
        Me.LD5a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD5a_U20
        '
        Me.LD5a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD5a_U20.Location = New System.Drawing.Point(930, 916)
        Me.LD5a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD5a_U20.Name = "LD5a_U20"
        Me.LD5a_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD5a_U20.TabIndex = 1352
        Me.LD5a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4Total1_Total
        '
        Me.LD4Total1_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4Total1_Total.Location = New System.Drawing.Point(1160, 682)
        Me.LD4Total1_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4Total1_Total.Name = "LD4Total1_Total"
        Me.LD4Total1_Total.ReadOnly = True
        Me.LD4Total1_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD4Total1_Total.TabIndex = 1342
        Me.LD4Total1_Total.TabStop = False
        Me.LD4Total1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4d_Total
        '
        Me.LD4d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4d_Total.Location = New System.Drawing.Point(1160, 643)
        Me.LD4d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4d_Total.Name = "LD4d_Total"
        Me.LD4d_Total.ReadOnly = True
        Me.LD4d_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD4d_Total.TabIndex = 1339
        Me.LD4d_Total.TabStop = False
        Me.LD4d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4d_G20
        '
        Me.LD4d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4d_G20.Location = New System.Drawing.Point(1045, 643)
        Me.LD4d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4d_G20.Name = "LD4d_G20"
        Me.LD4d_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD4d_G20.TabIndex = 1338
        Me.LD4d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4d_U20
        '
        Me.LD4d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4d_U20.Location = New System.Drawing.Point(930, 643)
        Me.LD4d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4d_U20.Name = "LD4d_U20"
        Me.LD4d_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD4d_U20.TabIndex = 1337
        Me.LD4d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4c_Total
        '
        Me.LD4c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4c_Total.Location = New System.Drawing.Point(1160, 604)
        Me.LD4c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4c_Total.Name = "LD4c_Total"
        Me.LD4c_Total.ReadOnly = True
        Me.LD4c_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD4c_Total.TabIndex = 1336
        Me.LD4c_Total.TabStop = False
        Me.LD4c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4c_G20
        '
        Me.LD4c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4c_G20.Location = New System.Drawing.Point(1045, 604)
        Me.LD4c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4c_G20.Name = "LD4c_G20"
        Me.LD4c_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD4c_G20.TabIndex = 1335
        Me.LD4c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4c_U20
        '
        Me.LD4c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4c_U20.Location = New System.Drawing.Point(930, 604)
        Me.LD4c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4c_U20.Name = "LD4c_U20"
        Me.LD4c_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD4c_U20.TabIndex = 1334
        Me.LD4c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4b_Total
        '
        Me.LD4b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4b_Total.Location = New System.Drawing.Point(1160, 565)
        Me.LD4b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4b_Total.Name = "LD4b_Total"
        Me.LD4b_Total.ReadOnly = True
        Me.LD4b_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD4b_Total.TabIndex = 1333
        Me.LD4b_Total.TabStop = False
        Me.LD4b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4b_G20
        '
        Me.LD4b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4b_G20.Location = New System.Drawing.Point(1045, 565)
        Me.LD4b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4b_G20.Name = "LD4b_G20"
        Me.LD4b_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD4b_G20.TabIndex = 1332
        Me.LD4b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4b_U20
        '
        Me.LD4b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4b_U20.Location = New System.Drawing.Point(930, 565)
        Me.LD4b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4b_U20.Name = "LD4b_U20"
        Me.LD4b_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD4b_U20.TabIndex = 1331
        Me.LD4b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4a_Total
        '
        Me.LD4a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4a_Total.Location = New System.Drawing.Point(1160, 526)
        Me.LD4a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4a_Total.Name = "LD4a_Total"
        Me.LD4a_Total.ReadOnly = True
        Me.LD4a_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD4a_Total.TabIndex = 1330
        Me.LD4a_Total.TabStop = False
        Me.LD4a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4a_G20
        '
        Me.LD4a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4a_G20.Location = New System.Drawing.Point(1045, 526)
        Me.LD4a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4a_G20.Name = "LD4a_G20"
        Me.LD4a_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD4a_G20.TabIndex = 1329
        Me.LD4a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD4a_U20
        '
        Me.LD4a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD4a_U20.Location = New System.Drawing.Point(930, 526)
        Me.LD4a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD4a_U20.Name = "LD4a_U20"
        Me.LD4a_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD4a_U20.TabIndex = 1328
        Me.LD4a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total2_Total
        '
        Me.LD2Total2_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total2_Total.Location = New System.Drawing.Point(1160, 370)
        Me.LD2Total2_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total2_Total.Name = "LD2Total2_Total"
        Me.LD2Total2_Total.ReadOnly = True
        Me.LD2Total2_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total2_Total.TabIndex = 1324
        Me.LD2Total2_Total.TabStop = False
        Me.LD2Total2_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total2_G20
        '
        Me.LD2Total2_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total2_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD2Total2_G20.Location = New System.Drawing.Point(1045, 370)
        Me.LD2Total2_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total2_G20.Name = "LD2Total2_G20"
        Me.LD2Total2_G20.ReadOnly = True
        Me.LD2Total2_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total2_G20.TabIndex = 1323
        Me.LD2Total2_G20.TabStop = False
        Me.LD2Total2_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total2_U20
        '
        Me.LD2Total2_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total2_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD2Total2_U20.Location = New System.Drawing.Point(930, 370)
        Me.LD2Total2_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total2_U20.Name = "LD2Total2_U20"
        Me.LD2Total2_U20.ReadOnly = True
        Me.LD2Total2_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total2_U20.TabIndex = 1322
        Me.LD2Total2_U20.TabStop = False
        Me.LD2Total2_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2e_Total
        '
        Me.LD2e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2e_Total.Location = New System.Drawing.Point(1160, 331)
        Me.LD2e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2e_Total.Name = "LD2e_Total"
        Me.LD2e_Total.ReadOnly = True
        Me.LD2e_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2e_Total.TabIndex = 1321
        Me.LD2e_Total.TabStop = False
        Me.LD2e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2e_G20
        '
        Me.LD2e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2e_G20.Location = New System.Drawing.Point(1045, 331)
        Me.LD2e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2e_G20.Name = "LD2e_G20"
        Me.LD2e_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2e_G20.TabIndex = 1320
        Me.LD2e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2e_U20
        '
        Me.LD2e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2e_U20.Location = New System.Drawing.Point(930, 331)
        Me.LD2e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2e_U20.Name = "LD2e_U20"
        Me.LD2e_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2e_U20.TabIndex = 1319
        Me.LD2e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total1_Total
        '
        Me.LD2Total1_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total1_Total.Location = New System.Drawing.Point(1160, 292)
        Me.LD2Total1_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total1_Total.Name = "LD2Total1_Total"
        Me.LD2Total1_Total.ReadOnly = True
        Me.LD2Total1_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total1_Total.TabIndex = 1318
        Me.LD2Total1_Total.TabStop = False
        Me.LD2Total1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total1_G20
        '
        Me.LD2Total1_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total1_G20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD2Total1_G20.Location = New System.Drawing.Point(1045, 292)
        Me.LD2Total1_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total1_G20.Name = "LD2Total1_G20"
        Me.LD2Total1_G20.ReadOnly = True
        Me.LD2Total1_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total1_G20.TabIndex = 1317
        Me.LD2Total1_G20.TabStop = False
        Me.LD2Total1_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2Total1_U20
        '
        Me.LD2Total1_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2Total1_U20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LD2Total1_U20.Location = New System.Drawing.Point(930, 292)
        Me.LD2Total1_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2Total1_U20.Name = "LD2Total1_U20"
        Me.LD2Total1_U20.ReadOnly = True
        Me.LD2Total1_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2Total1_U20.TabIndex = 1316
        Me.LD2Total1_U20.TabStop = False
        Me.LD2Total1_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2d_Total
        '
        Me.LD2d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2d_Total.Location = New System.Drawing.Point(1160, 253)
        Me.LD2d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2d_Total.Name = "LD2d_Total"
        Me.LD2d_Total.ReadOnly = True
        Me.LD2d_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2d_Total.TabIndex = 1315
        Me.LD2d_Total.TabStop = False
        Me.LD2d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2d_G20
        '
        Me.LD2d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2d_G20.Location = New System.Drawing.Point(1045, 253)
        Me.LD2d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2d_G20.Name = "LD2d_G20"
        Me.LD2d_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2d_G20.TabIndex = 1314
        Me.LD2d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2d_U20
        '
        Me.LD2d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2d_U20.Location = New System.Drawing.Point(930, 253)
        Me.LD2d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2d_U20.Name = "LD2d_U20"
        Me.LD2d_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2d_U20.TabIndex = 1313
        Me.LD2d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2c_Total
        '
        Me.LD2c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2c_Total.Location = New System.Drawing.Point(1160, 214)
        Me.LD2c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2c_Total.Name = "LD2c_Total"
        Me.LD2c_Total.ReadOnly = True
        Me.LD2c_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2c_Total.TabIndex = 1312
        Me.LD2c_Total.TabStop = False
        Me.LD2c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2c_G20
        '
        Me.LD2c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2c_G20.Location = New System.Drawing.Point(1045, 214)
        Me.LD2c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2c_G20.Name = "LD2c_G20"
        Me.LD2c_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2c_G20.TabIndex = 1311
        Me.LD2c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2c_U20
        '
        Me.LD2c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2c_U20.Location = New System.Drawing.Point(930, 214)
        Me.LD2c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2c_U20.Name = "LD2c_U20"
        Me.LD2c_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2c_U20.TabIndex = 1310
        Me.LD2c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2b_Total
        '
        Me.LD2b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2b_Total.Location = New System.Drawing.Point(1160, 175)
        Me.LD2b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2b_Total.Name = "LD2b_Total"
        Me.LD2b_Total.ReadOnly = True
        Me.LD2b_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2b_Total.TabIndex = 1309
        Me.LD2b_Total.TabStop = False
        Me.LD2b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2b_G20
        '
        Me.LD2b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2b_G20.Location = New System.Drawing.Point(1045, 175)
        Me.LD2b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2b_G20.Name = "LD2b_G20"
        Me.LD2b_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2b_G20.TabIndex = 1308
        Me.LD2b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2b_U20
        '
        Me.LD2b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2b_U20.Location = New System.Drawing.Point(930, 175)
        Me.LD2b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2b_U20.Name = "LD2b_U20"
        Me.LD2b_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2b_U20.TabIndex = 1307
        Me.LD2b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2a_Total
        '
        Me.LD2a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2a_Total.Location = New System.Drawing.Point(1160, 136)
        Me.LD2a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2a_Total.Name = "LD2a_Total"
        Me.LD2a_Total.ReadOnly = True
        Me.LD2a_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD2a_Total.TabIndex = 1306
        Me.LD2a_Total.TabStop = False
        Me.LD2a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2a_G20
        '
        Me.LD2a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2a_G20.Location = New System.Drawing.Point(1045, 136)
        Me.LD2a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2a_G20.Name = "LD2a_G20"
        Me.LD2a_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD2a_G20.TabIndex = 1305
        Me.LD2a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD2a_U20
        '
        Me.LD2a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD2a_U20.Location = New System.Drawing.Point(930, 136)
        Me.LD2a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD2a_U20.Name = "LD2a_U20"
        Me.LD2a_U20.Size = New System.Drawing.Size(104, 26)
        Me.LD2a_U20.TabIndex = 1304
        Me.LD2a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD1_Total
        '
        Me.LD1_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD1_Total.Location = New System.Drawing.Point(1160, 58)
        Me.LD1_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.LD1_Total.Name = "LD1_Total"
        Me.LD1_Total.ReadOnly = True
        Me.LD1_Total.Size = New System.Drawing.Size(104, 26)
        Me.LD1_Total.TabIndex = 1303
        Me.LD1_Total.TabStop = False
        Me.LD1_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LD1_G20
        '
        Me.LD1_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LD1_G20.Location = New System.Drawing.Point(1045, 58)
        Me.LD1_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.LD1_G20.Name = "LD1_G20"
        Me.LD1_G20.Size = New System.Drawing.Size(104, 26)
        Me.LD1_G20.TabIndex = 1302
        Me.LD1_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.DarkGray
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(1156, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(113, 49)
        Me.Label30.TabIndex = 211
        Me.Label30.Text = "Jumla" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.DarkGray
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(1041, 2)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(113, 49)
        Me.Label31.TabIndex = 210
        Me.Label31.Text = "Umri Miaka 20 au zaidi"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.DarkGray
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(926, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 49)
        Me.Label32.TabIndex = 209
        Me.Label32.Text = "Umri < miaka 20"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label267.Location = New System.Drawing.Point(6, 2042)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(79, 37)
        Me.Label267.TabIndex = 115
        Me.Label267.Text = "8d"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label269.Location = New System.Drawing.Point(6, 2003)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(79, 37)
        Me.Label269.TabIndex = 113
        Me.Label269.Text = "8c"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label270.Location = New System.Drawing.Point(95, 1964)
        Me.Label270.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(825, 37)
        Me.Label270.TabIndex = 112
        Me.Label270.Text = "Waliogundulika Positive kutoka ANC"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label271.Location = New System.Drawing.Point(6, 1964)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(79, 37)
        Me.Label271.TabIndex = 111
        Me.Label271.Text = "8b"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label272.Location = New System.Drawing.Point(95, 1925)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(825, 37)
        Me.Label272.TabIndex = 110
        Me.Label272.Text = "Jumla waliopimwa VVU ANC  "
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label273.Location = New System.Drawing.Point(6, 1925)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(79, 37)
        Me.Label273.TabIndex = 109
        Me.Label273.Text = "8a"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label274, 4)
        Me.Label274.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.Location = New System.Drawing.Point(91, 1886)
        Me.Label274.Margin = New System.Windows.Forms.Padding(0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(1178, 37)
        Me.Label274.TabIndex = 108
        Me.Label274.Text = "PMTCT"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.BackColor = System.Drawing.Color.DarkGray
        Me.Label275.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.Location = New System.Drawing.Point(2, 1886)
        Me.Label275.Margin = New System.Windows.Forms.Padding(0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(87, 37)
        Me.Label275.TabIndex = 107
        Me.Label275.Text = "8"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.Location = New System.Drawing.Point(6, 1145)
        Me.Label317.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(79, 37)
        Me.Label317.TabIndex = 65
        Me.Label317.Text = "5g"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.Location = New System.Drawing.Point(6, 1106)
        Me.Label319.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(79, 37)
        Me.Label319.TabIndex = 63
        Me.Label319.Text = "5f"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label321
        '
        Me.Label321.AutoSize = True
    End Sub

End Class
