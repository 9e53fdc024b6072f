Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4k_U20, 2, 22)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4j_Total, 4, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4j_G20, 3, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4j_U20, 2, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4i_Total, 4, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4i_G20, 3, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4i_U20, 2, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4h_Total, 4, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4h_G20, 3, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4h_U20, 2, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4g_Total, 4, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4g_G20, 3, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4g_U20, 2, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4f_Total, 4, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4f_G20, 3, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4f_U20, 2, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4e_Total, 4, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4e_G20, 3, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4e_U20, 2, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4d_Total, 4, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4d_G20, 3, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4d_U20, 2, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4c_Total, 4, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4c_G20, 3, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4b_Total, 4, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4b_U20, 2, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4a_Total, 4, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC4a_G20, 3, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC3_Total, 4, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC3_G20, 3, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC3_U20, 2, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2e_Total, 4, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2e_G20, 3, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2e_U20, 2, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total2_Total, 4, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total2_G20, 3, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total2_U20, 2, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2d_Total, 4, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2d_G20, 3, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2d_U20, 2, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2c_Total, 4, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2c_G20, 3, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2c_U20, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total1_Total, 4, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total1_G20, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2Total1_U20, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2b_Total, 4, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2b_G20, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2b_U20, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2a_Total, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2a_G20, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC2a_U20, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC1_Total, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC1_G20, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label229, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label228, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label227, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label152, 0, 43)
        Me.TableLayoutPanel2.Controls.Add(Me.Label150, 0, 42)
        Me.TableLayoutPanel2.Controls.Add(Me.Label148, 0, 41)
        Me.TableLayoutPanel2.Controls.Add(Me.Label146, 0, 40)
        Me.TableLayoutPanel2.Controls.Add(Me.Label144, 0, 39)
        Me.TableLayoutPanel2.Controls.Add(Me.Label142, 0, 38)
        Me.TableLayoutPanel2.Controls.Add(Me.Label140, 0, 37)
        Me.TableLayoutPanel2.Controls.Add(Me.Label138, 0, 36)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 0, 35)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 1, 34)
        Me.TableLayoutPanel2.Controls.Add(Me.Label134, 0, 34)
        Me.TableLayoutPanel2.Controls.Add(Me.Label133, 1, 33)
        Me.TableLayoutPanel2.Controls.Add(Me.Label132, 0, 33)
        Me.TableLayoutPanel2.Controls.Add(Me.Label131, 1, 32)
        Me.TableLayoutPanel2.Controls.Add(Me.Label130, 0, 32)
        Me.TableLayoutPanel2.Controls.Add(Me.Label129, 1, 31)
        Me.TableLayoutPanel2.Controls.Add(Me.Label128, 0, 31)
        Me.TableLayoutPanel2.Controls.Add(Me.Label127, 1, 30)
        Me.TableLayoutPanel2.Controls.Add(Me.Label126, 0, 30)
        Me.TableLayoutPanel2.Controls.Add(Me.Label107, 1, 29)
        Me.TableLayoutPanel2.Controls.Add(Me.Label106, 0, 29)
        Me.TableLayoutPanel2.Controls.Add(Me.Label105, 1, 28)
        Me.TableLayoutPanel2.Controls.Add(Me.Label104, 0, 28)
        Me.TableLayoutPanel2.Controls.Add(Me.Label103, 1, 27)
        Me.TableLayoutPanel2.Controls.Add(Me.Label102, 0, 27)
        Me.TableLayoutPanel2.Controls.Add(Me.Label101, 1, 26)
        Me.TableLayoutPanel2.Controls.Add(Me.Label100, 0, 26)
        Me.TableLayoutPanel2.Controls.Add(Me.Label99, 1, 25)
        Me.TableLayoutPanel2.Controls.Add(Me.Label98, 0, 25)
        Me.TableLayoutPanel2.Controls.Add(Me.Label97, 1, 24)
        Me.TableLayoutPanel2.Controls.Add(Me.Label96, 0, 24)
        Me.TableLayoutPanel2.Controls.Add(Me.Label95, 1, 23)
        Me.TableLayoutPanel2.Controls.Add(Me.Label94, 0, 23)
        Me.TableLayoutPanel2.Controls.Add(Me.Label93, 1, 22)
        Me.TableLayoutPanel2.Controls.Add(Me.Label92, 0, 22)
        Me.TableLayoutPanel2.Controls.Add(Me.Label91, 1, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.Label90, 0, 21)
        Me.TableLayoutPanel2.Controls.Add(Me.Label89, 1, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label88, 0, 20)
        Me.TableLayoutPanel2.Controls.Add(Me.Label87, 1, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Label86, 0, 19)
        Me.TableLayoutPanel2.Controls.Add(Me.Label85, 1, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label84, 0, 18)
        Me.TableLayoutPanel2.Controls.Add(Me.Label83, 1, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Label82, 0, 17)
        Me.TableLayoutPanel2.Controls.Add(Me.Label81, 1, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label80, 0, 16)
        Me.TableLayoutPanel2.Controls.Add(Me.Label79, 1, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label78, 0, 15)
        Me.TableLayoutPanel2.Controls.Add(Me.Label77, 1, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label76, 0, 14)
        Me.TableLayoutPanel2.Controls.Add(Me.Label75, 1, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label74, 0, 13)
        Me.TableLayoutPanel2.Controls.Add(Me.Label73, 1, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label72, 0, 12)
        Me.TableLayoutPanel2.Controls.Add(Me.Label71, 1, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label70, 0, 11)
        Me.TableLayoutPanel2.Controls.Add(Me.Label25, 1, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label24, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 1, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 1, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label60, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label27, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label26, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC1_U20, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label139, 1, 35)
        Me.TableLayoutPanel2.Controls.Add(Me.Label141, 1, 36)
        Me.TableLayoutPanel2.Controls.Add(Me.Label143, 1, 37)
        Me.TableLayoutPanel2.Controls.Add(Me.Label145, 1, 38)
        Me.TableLayoutPanel2.Controls.Add(Me.Label147, 1, 39)
        Me.TableLayoutPanel2.Controls.Add(Me.Label149, 1, 40)
        Me.TableLayoutPanel2.Controls.Add(Me.Label151, 1, 41)
        Me.TableLayoutPanel2.Controls.Add(Me.Label153, 1, 44)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 1, 42)
        Me.TableLayoutPanel2.Controls.Add(Me.Label40, 1, 43)
        Me.TableLayoutPanel2.Controls.Add(Me.Label161, 1, 45)
        Me.TableLayoutPanel2.Controls.Add(Me.Label160, 0, 45)
        Me.TableLayoutPanel2.Controls.Add(Me.Label50, 0, 44)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5o_U20, 2, 45)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5o_G20, 3, 45)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5o_Total, 4, 45)
        Me.TableLayoutPanel2.Controls.Add(Me.Label162, 0, 46)
        Me.TableLayoutPanel2.Controls.Add(Me.Label163, 1, 46)
        Me.TableLayoutPanel2.Controls.Add(Me.Label164, 0, 47)
        Me.TableLayoutPanel2.Controls.Add(Me.Label165, 1, 47)
        Me.TableLayoutPanel2.Controls.Add(Me.Label166, 0, 48)
        Me.TableLayoutPanel2.Controls.Add(Me.Label167, 1, 48)
        Me.TableLayoutPanel2.Controls.Add(Me.Label169, 1, 49)
        Me.TableLayoutPanel2.Controls.Add(Me.Label168, 0, 49)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6a_U20, 2, 47)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6b_U20, 2, 48)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6c_U20, 2, 49)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6a_G20, 3, 47)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6b_G20, 3, 48)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6c_G20, 3, 49)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6a_Total, 4, 47)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6b_Total, 4, 48)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6c_Total, 4, 49)
        Me.TableLayoutPanel2.Controls.Add(Me.Label170, 0, 50)
        Me.TableLayoutPanel2.Controls.Add(Me.Label171, 1, 50)
        Me.TableLayoutPanel2.Controls.Add(Me.Label173, 1, 51)
        Me.TableLayoutPanel2.Controls.Add(Me.Label172, 0, 51)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6d_U20, 2, 50)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6d_G20, 3, 50)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6d_Total, 4, 50)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6e_U20, 2, 51)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6e_G20, 3, 51)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC6e_Total, 4, 51)
        Me.TableLayoutPanel2.Controls.Add(Me.Label177, 1, 52)
        Me.TableLayoutPanel2.Controls.Add(Me.Label178, 0, 53)
        Me.TableLayoutPanel2.Controls.Add(Me.Label179, 1, 53)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC7_U20, 2, 53)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC7_G20, 3, 53)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC7_Total, 4, 53)
        Me.TableLayoutPanel2.Controls.Add(Me.Label180, 0, 54)
        Me.TableLayoutPanel2.Controls.Add(Me.Label181, 1, 54)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC8_U20, 2, 54)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC8_G20, 3, 54)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC8_Total, 4, 54)
        Me.TableLayoutPanel2.Controls.Add(Me.Label183, 1, 55)
        Me.TableLayoutPanel2.Controls.Add(Me.Label182, 0, 55)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC9_U20, 2, 55)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC9_G20, 3, 55)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC9_Total, 4, 55)
        Me.TableLayoutPanel2.Controls.Add(Me.Label184, 0, 56)
        Me.TableLayoutPanel2.Controls.Add(Me.Label185, 1, 56)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC10_U20, 2, 56)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC10_G20, 3, 56)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC10_Total, 4, 56)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5n_U20, 2, 44)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5n_G20, 3, 44)
        Me.TableLayoutPanel2.Controls.Add(Me.ANC5n_Total, 4, 44)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 2)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 54
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1276, 2261)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'ANC5m_Total
        '
        Me.ANC5m_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5m_Total.Location = New System.Drawing.Point(1160, 1696)
        Me.ANC5m_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5m_Total.Name = "ANC5m_Total"
        Me.ANC5m_Total.ReadOnly = True
        Me.ANC5m_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5m_Total.TabIndex = 1117
        Me.ANC5m_Total.TabStop = False
        Me.ANC5m_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5m_G20
        '
        Me.ANC5m_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5m_G20.Location = New System.Drawing.Point(1045, 1696)
        Me.ANC5m_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5m_G20.Name = "ANC5m_G20"
        Me.ANC5m_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5m_G20.TabIndex = 1116
        Me.ANC5m_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5m_U20
        '
        Me.ANC5m_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5m_U20.Location = New System.Drawing.Point(930, 1696)
        Me.ANC5m_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5m_U20.Name = "ANC5m_U20"
        Me.ANC5m_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5m_U20.TabIndex = 1115
        Me.ANC5m_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5l_Total
        '
        Me.ANC5l_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5l_Total.Location = New System.Drawing.Point(1160, 1657)
        Me.ANC5l_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5l_Total.Name = "ANC5l_Total"
        Me.ANC5l_Total.ReadOnly = True
        Me.ANC5l_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5l_Total.TabIndex = 1114
        Me.ANC5l_Total.TabStop = False
        Me.ANC5l_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5l_G20
        '
        Me.ANC5l_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5l_G20.Location = New System.Drawing.Point(1045, 1657)
        Me.ANC5l_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5l_G20.Name = "ANC5l_G20"
        Me.ANC5l_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5l_G20.TabIndex = 1113
        Me.ANC5l_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5l_U20
        '
        Me.ANC5l_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5l_U20.Location = New System.Drawing.Point(930, 1657)
        Me.ANC5l_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5l_U20.Name = "ANC5l_U20"
        Me.ANC5l_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5l_U20.TabIndex = 1112
        Me.ANC5l_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5k_Total
        '
        Me.ANC5k_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5k_Total.Location = New System.Drawing.Point(1160, 1618)
        Me.ANC5k_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5k_Total.Name = "ANC5k_Total"
        Me.ANC5k_Total.ReadOnly = True
        Me.ANC5k_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5k_Total.TabIndex = 1111
        Me.ANC5k_Total.TabStop = False
        Me.ANC5k_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5k_G20
        '
        Me.ANC5k_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5k_G20.Location = New System.Drawing.Point(1045, 1618)
        Me.ANC5k_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5k_G20.Name = "ANC5k_G20"
        Me.ANC5k_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5k_G20.TabIndex = 1110
        Me.ANC5k_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5k_U20
        '
        Me.ANC5k_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5k_U20.Location = New System.Drawing.Point(930, 1618)
        Me.ANC5k_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5k_U20.Name = "ANC5k_U20"
        Me.ANC5k_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5k_U20.TabIndex = 1109
        Me.ANC5k_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5j_Total
        '
        Me.ANC5j_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5j_Total.Location = New System.Drawing.Point(1160, 1579)
        Me.ANC5j_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5j_Total.Name = "ANC5j_Total"
        Me.ANC5j_Total.ReadOnly = True
        Me.ANC5j_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5j_Total.TabIndex = 1108
        Me.ANC5j_Total.TabStop = False
        Me.ANC5j_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5j_G20
        '
        Me.ANC5j_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5j_G20.Location = New System.Drawing.Point(1045, 1579)
        Me.ANC5j_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5j_G20.Name = "ANC5j_G20"
        Me.ANC5j_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5j_G20.TabIndex = 1107
        Me.ANC5j_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5j_U20
        '
        Me.ANC5j_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5j_U20.Location = New System.Drawing.Point(930, 1579)
        Me.ANC5j_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5j_U20.Name = "ANC5j_U20"
        Me.ANC5j_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5j_U20.TabIndex = 1106
        Me.ANC5j_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5i_Total
        '
        Me.ANC5i_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5i_Total.Location = New System.Drawing.Point(1160, 1540)
        Me.ANC5i_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5i_Total.Name = "ANC5i_Total"
        Me.ANC5i_Total.ReadOnly = True
        Me.ANC5i_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5i_Total.TabIndex = 1105
        Me.ANC5i_Total.TabStop = False
        Me.ANC5i_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5i_G20
        '
        Me.ANC5i_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5i_G20.Location = New System.Drawing.Point(1045, 1540)
        Me.ANC5i_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5i_G20.Name = "ANC5i_G20"
        Me.ANC5i_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5i_G20.TabIndex = 1104
        Me.ANC5i_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5i_U20
        '
        Me.ANC5i_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5i_U20.Location = New System.Drawing.Point(930, 1540)
        Me.ANC5i_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5i_U20.Name = "ANC5i_U20"
        Me.ANC5i_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5i_U20.TabIndex = 1103
        Me.ANC5i_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5h_Total
        '
        Me.ANC5h_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5h_Total.Location = New System.Drawing.Point(1160, 1501)
        Me.ANC5h_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5h_Total.Name = "ANC5h_Total"
        Me.ANC5h_Total.ReadOnly = True
        Me.ANC5h_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5h_Total.TabIndex = 1102
        Me.ANC5h_Total.TabStop = False
        Me.ANC5h_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5h_G20
        '
        Me.ANC5h_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5h_G20.Location = New System.Drawing.Point(1045, 1501)
        Me.ANC5h_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5h_G20.Name = "ANC5h_G20"
        Me.ANC5h_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5h_G20.TabIndex = 1101
        Me.ANC5h_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5h_U20
        '
        Me.ANC5h_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5h_U20.Location = New System.Drawing.Point(930, 1501)
        Me.ANC5h_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5h_U20.Name = "ANC5h_U20"
        Me.ANC5h_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5h_U20.TabIndex = 1100
        Me.ANC5h_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5g_Total
        '
        Me.ANC5g_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5g_Total.Location = New System.Drawing.Point(1160, 1462)
        Me.ANC5g_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5g_Total.Name = "ANC5g_Total"
        Me.ANC5g_Total.ReadOnly = True
        Me.ANC5g_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5g_Total.TabIndex = 1099
        Me.ANC5g_Total.TabStop = False
        Me.ANC5g_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5g_G20
        '
        Me.ANC5g_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5g_G20.Location = New System.Drawing.Point(1045, 1462)
        Me.ANC5g_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5g_G20.Name = "ANC5g_G20"
        Me.ANC5g_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5g_G20.TabIndex = 1098
        Me.ANC5g_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5g_U20
        '
        Me.ANC5g_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5g_U20.Location = New System.Drawing.Point(930, 1462)
        Me.ANC5g_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5g_U20.Name = "ANC5g_U20"
        Me.ANC5g_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5g_U20.TabIndex = 1097
        Me.ANC5g_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5f_Total
        '
        Me.ANC5f_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5f_Total.Location = New System.Drawing.Point(1160, 1423)
        Me.ANC5f_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5f_Total.Name = "ANC5f_Total"
        Me.ANC5f_Total.ReadOnly = True
        Me.ANC5f_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5f_Total.TabIndex = 1096
        Me.ANC5f_Total.TabStop = False
        Me.ANC5f_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5f_G20
        '
        Me.ANC5f_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5f_G20.Location = New System.Drawing.Point(1045, 1423)
        Me.ANC5f_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5f_G20.Name = "ANC5f_G20"
        Me.ANC5f_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5f_G20.TabIndex = 1095
        Me.ANC5f_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5f_U20
        '
        Me.ANC5f_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5f_U20.Location = New System.Drawing.Point(930, 1423)
        Me.ANC5f_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5f_U20.Name = "ANC5f_U20"
        Me.ANC5f_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5f_U20.TabIndex = 1094
        Me.ANC5f_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5e_Total
        '
        Me.ANC5e_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5e_Total.Location = New System.Drawing.Point(1160, 1384)
        Me.ANC5e_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5e_Total.Name = "ANC5e_Total"
        Me.ANC5e_Total.ReadOnly = True
        Me.ANC5e_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5e_Total.TabIndex = 1093
        Me.ANC5e_Total.TabStop = False
        Me.ANC5e_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5e_G20
        '
        Me.ANC5e_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5e_G20.Location = New System.Drawing.Point(1045, 1384)
        Me.ANC5e_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5e_G20.Name = "ANC5e_G20"
        Me.ANC5e_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5e_G20.TabIndex = 1092
        Me.ANC5e_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5e_U20
        '
        Me.ANC5e_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5e_U20.Location = New System.Drawing.Point(930, 1384)
        Me.ANC5e_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5e_U20.Name = "ANC5e_U20"
        Me.ANC5e_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5e_U20.TabIndex = 1091
        Me.ANC5e_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5d_Total
        '
        Me.ANC5d_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5d_Total.Location = New System.Drawing.Point(1160, 1345)
        Me.ANC5d_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5d_Total.Name = "ANC5d_Total"
        Me.ANC5d_Total.ReadOnly = True
        Me.ANC5d_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5d_Total.TabIndex = 1090
        Me.ANC5d_Total.TabStop = False
        Me.ANC5d_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5d_G20
        '
        Me.ANC5d_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5d_G20.Location = New System.Drawing.Point(1045, 1345)
        Me.ANC5d_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5d_G20.Name = "ANC5d_G20"
        Me.ANC5d_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5d_G20.TabIndex = 1089
        Me.ANC5d_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5d_U20
        '
        Me.ANC5d_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5d_U20.Location = New System.Drawing.Point(930, 1345)
        Me.ANC5d_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5d_U20.Name = "ANC5d_U20"
        Me.ANC5d_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5d_U20.TabIndex = 1088
        Me.ANC5d_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5c_Total
        '
        Me.ANC5c_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5c_Total.Location = New System.Drawing.Point(1160, 1306)
        Me.ANC5c_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5c_Total.Name = "ANC5c_Total"
        Me.ANC5c_Total.ReadOnly = True
        Me.ANC5c_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5c_Total.TabIndex = 1087
        Me.ANC5c_Total.TabStop = False
        Me.ANC5c_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5c_G20
        '
        Me.ANC5c_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5c_G20.Location = New System.Drawing.Point(1045, 1306)
        Me.ANC5c_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5c_G20.Name = "ANC5c_G20"
        Me.ANC5c_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5c_G20.TabIndex = 1086
        Me.ANC5c_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5c_U20
        '
        Me.ANC5c_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5c_U20.Location = New System.Drawing.Point(930, 1306)
        Me.ANC5c_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5c_U20.Name = "ANC5c_U20"
        Me.ANC5c_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5c_U20.TabIndex = 1085
        Me.ANC5c_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5b_Total
        '
        Me.ANC5b_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5b_Total.Location = New System.Drawing.Point(1160, 1267)
        Me.ANC5b_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5b_Total.Name = "ANC5b_Total"
        Me.ANC5b_Total.ReadOnly = True
        Me.ANC5b_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5b_Total.TabIndex = 1084
        Me.ANC5b_Total.TabStop = False
        Me.ANC5b_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5b_G20
        '
        Me.ANC5b_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5b_G20.Location = New System.Drawing.Point(1045, 1267)
        Me.ANC5b_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5b_G20.Name = "ANC5b_G20"
        Me.ANC5b_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5b_G20.TabIndex = 1083
        Me.ANC5b_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5b_U20
        '
        Me.ANC5b_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5b_U20.Location = New System.Drawing.Point(930, 1267)
        Me.ANC5b_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5b_U20.Name = "ANC5b_U20"
        Me.ANC5b_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5b_U20.TabIndex = 1082
        Me.ANC5b_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5a_Total
        '
        Me.ANC5a_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5a_Total.Location = New System.Drawing.Point(1160, 1228)
        Me.ANC5a_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5a_Total.Name = "ANC5a_Total"
        Me.ANC5a_Total.ReadOnly = True
        Me.ANC5a_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC5a_Total.TabIndex = 1081
        Me.ANC5a_Total.TabStop = False
        Me.ANC5a_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5a_G20
        '
        Me.ANC5a_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5a_G20.Location = New System.Drawing.Point(1045, 1228)
        Me.ANC5a_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5a_G20.Name = "ANC5a_G20"
        Me.ANC5a_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5a_G20.TabIndex = 1080
        Me.ANC5a_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC5a_U20
        '
        Me.ANC5a_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC5a_U20.Location = New System.Drawing.Point(930, 1228)
        Me.ANC5a_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC5a_U20.Name = "ANC5a_U20"
        Me.ANC5a_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC5a_U20.TabIndex = 1079
        Me.ANC5a_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4r_Total
        '
        Me.ANC4r_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4r_Total.Location = New System.Drawing.Point(1160, 1150)
        Me.ANC4r_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4r_Total.Name = "ANC4r_Total"
        Me.ANC4r_Total.ReadOnly = True
        Me.ANC4r_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4r_Total.TabIndex = 1078
        Me.ANC4r_Total.TabStop = False
        Me.ANC4r_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4r_G20
        '
        Me.ANC4r_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4r_G20.Location = New System.Drawing.Point(1045, 1150)
        Me.ANC4r_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4r_G20.Name = "ANC4r_G20"
        Me.ANC4r_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4r_G20.TabIndex = 1077
        Me.ANC4r_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4r_U20
        '
        Me.ANC4r_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4r_U20.Location = New System.Drawing.Point(930, 1150)
        Me.ANC4r_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4r_U20.Name = "ANC4r_U20"
        Me.ANC4r_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4r_U20.TabIndex = 1076
        Me.ANC4r_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4q_Total
        '
        Me.ANC4q_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4q_Total.Location = New System.Drawing.Point(1160, 1111)
        Me.ANC4q_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4q_Total.Name = "ANC4q_Total"
        Me.ANC4q_Total.ReadOnly = True
        Me.ANC4q_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4q_Total.TabIndex = 1075
        Me.ANC4q_Total.TabStop = False
        Me.ANC4q_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4q_G20
        '
        Me.ANC4q_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4q_G20.Location = New System.Drawing.Point(1045, 1111)
        Me.ANC4q_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4q_G20.Name = "ANC4q_G20"
        Me.ANC4q_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4q_G20.TabIndex = 1074
        Me.ANC4q_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4q_U20
        '
        Me.ANC4q_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4q_U20.Location = New System.Drawing.Point(930, 1111)
        Me.ANC4q_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4q_U20.Name = "ANC4q_U20"
        Me.ANC4q_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4q_U20.TabIndex = 1073
        Me.ANC4q_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4p_Total
        '
        Me.ANC4p_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4p_Total.Location = New System.Drawing.Point(1160, 1072)
        Me.ANC4p_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4p_Total.Name = "ANC4p_Total"
        Me.ANC4p_Total.ReadOnly = True
        Me.ANC4p_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4p_Total.TabIndex = 1072
        Me.ANC4p_Total.TabStop = False
        Me.ANC4p_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4p_G20
        '
        Me.ANC4p_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4p_G20.Location = New System.Drawing.Point(1045, 1072)
        Me.ANC4p_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4p_G20.Name = "ANC4p_G20"
        Me.ANC4p_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4p_G20.TabIndex = 1071
        Me.ANC4p_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4p_U20
        '
        Me.ANC4p_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4p_U20.Location = New System.Drawing.Point(930, 1072)
        Me.ANC4p_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4p_U20.Name = "ANC4p_U20"
        Me.ANC4p_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4p_U20.TabIndex = 1070
        Me.ANC4p_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4o_Total
        '
        Me.ANC4o_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4o_Total.Location = New System.Drawing.Point(1160, 1033)
        Me.ANC4o_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4o_Total.Name = "ANC4o_Total"
        Me.ANC4o_Total.ReadOnly = True
        Me.ANC4o_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4o_Total.TabIndex = 1069
        Me.ANC4o_Total.TabStop = False
        Me.ANC4o_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4o_G20
        '
        Me.ANC4o_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4o_G20.Location = New System.Drawing.Point(1045, 1033)
        Me.ANC4o_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4o_G20.Name = "ANC4o_G20"
        Me.ANC4o_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4o_G20.TabIndex = 1068
        Me.ANC4o_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4o_U20
        '
        Me.ANC4o_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4o_U20.Location = New System.Drawing.Point(930, 1033)
        Me.ANC4o_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4o_U20.Name = "ANC4o_U20"
        Me.ANC4o_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4o_U20.TabIndex = 1067
        Me.ANC4o_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4n_Total
        '
        Me.ANC4n_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4n_Total.Location = New System.Drawing.Point(1160, 994)
        Me.ANC4n_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4n_Total.Name = "ANC4n_Total"
        Me.ANC4n_Total.ReadOnly = True
        Me.ANC4n_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4n_Total.TabIndex = 1066
        Me.ANC4n_Total.TabStop = False
        Me.ANC4n_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4n_G20
        '
        Me.ANC4n_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4n_G20.Location = New System.Drawing.Point(1045, 994)
        Me.ANC4n_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4n_G20.Name = "ANC4n_G20"
        Me.ANC4n_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4n_G20.TabIndex = 1065
        Me.ANC4n_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4n_U20
        '
        Me.ANC4n_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4n_U20.Location = New System.Drawing.Point(930, 994)
        Me.ANC4n_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4n_U20.Name = "ANC4n_U20"
        Me.ANC4n_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4n_U20.TabIndex = 1064
        Me.ANC4n_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4m_Total
        '
        Me.ANC4m_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4m_Total.Location = New System.Drawing.Point(1160, 955)
        Me.ANC4m_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4m_Total.Name = "ANC4m_Total"
        Me.ANC4m_Total.ReadOnly = True
        Me.ANC4m_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4m_Total.TabIndex = 1063
        Me.ANC4m_Total.TabStop = False
        Me.ANC4m_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4m_G20
        '
        Me.ANC4m_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4m_G20.Location = New System.Drawing.Point(1045, 955)
        Me.ANC4m_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4m_G20.Name = "ANC4m_G20"
        Me.ANC4m_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4m_G20.TabIndex = 1062
        Me.ANC4m_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4m_U20
        '
        Me.ANC4m_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4m_U20.Location = New System.Drawing.Point(930, 955)
        Me.ANC4m_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4m_U20.Name = "ANC4m_U20"
        Me.ANC4m_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4m_U20.TabIndex = 1061
        Me.ANC4m_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4l_Total
        '
        Me.ANC4l_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4l_Total.Location = New System.Drawing.Point(1160, 916)
        Me.ANC4l_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4l_Total.Name = "ANC4l_Total"
        Me.ANC4l_Total.ReadOnly = True
        Me.ANC4l_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4l_Total.TabIndex = 1060
        Me.ANC4l_Total.TabStop = False
        Me.ANC4l_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4l_G20
        '
        Me.ANC4l_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4l_G20.Location = New System.Drawing.Point(1045, 916)
        Me.ANC4l_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4l_G20.Name = "ANC4l_G20"
        Me.ANC4l_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4l_G20.TabIndex = 1059
        Me.ANC4l_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4l_U20
        '
        Me.ANC4l_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4l_U20.Location = New System.Drawing.Point(930, 916)
        Me.ANC4l_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4l_U20.Name = "ANC4l_U20"
        Me.ANC4l_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4l_U20.TabIndex = 1058
        Me.ANC4l_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4k_Total
        '
        Me.ANC4k_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4k_Total.BackColor = System.Drawing.SystemColors.Control
        Me.ANC4k_Total.Location = New System.Drawing.Point(1160, 877)
        Me.ANC4k_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4k_Total.Name = "ANC4k_Total"
        Me.ANC4k_Total.ReadOnly = True
        Me.ANC4k_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4k_Total.TabIndex = 1057
        Me.ANC4k_Total.TabStop = False
        Me.ANC4k_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4k_G20
        '
        Me.ANC4k_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4k_G20.BackColor = System.Drawing.SystemColors.Window
        Me.ANC4k_G20.Location = New System.Drawing.Point(1045, 877)
        Me.ANC4k_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4k_G20.Name = "ANC4k_G20"
        Me.ANC4k_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4k_G20.TabIndex = 1056
        Me.ANC4k_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4k_U20
        '
        Me.ANC4k_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4k_U20.BackColor = System.Drawing.SystemColors.Window
        Me.ANC4k_U20.Location = New System.Drawing.Point(930, 877)
        Me.ANC4k_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4k_U20.Name = "ANC4k_U20"
        Me.ANC4k_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4k_U20.TabIndex = 1055
        Me.ANC4k_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4j_Total
        '
        Me.ANC4j_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4j_Total.Location = New System.Drawing.Point(1160, 838)
        Me.ANC4j_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4j_Total.Name = "ANC4j_Total"
        Me.ANC4j_Total.ReadOnly = True
        Me.ANC4j_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4j_Total.TabIndex = 1054
        Me.ANC4j_Total.TabStop = False
        Me.ANC4j_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4j_G20
        '
        Me.ANC4j_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4j_G20.Location = New System.Drawing.Point(1045, 838)
        Me.ANC4j_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4j_G20.Name = "ANC4j_G20"
        Me.ANC4j_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4j_G20.TabIndex = 1053
        Me.ANC4j_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4j_U20
        '
        Me.ANC4j_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4j_U20.Location = New System.Drawing.Point(930, 838)
        Me.ANC4j_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4j_U20.Name = "ANC4j_U20"
        Me.ANC4j_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4j_U20.TabIndex = 1052
        Me.ANC4j_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4i_Total
        '
        Me.ANC4i_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4i_Total.Location = New System.Drawing.Point(1160, 799)
        Me.ANC4i_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4i_Total.Name = "ANC4i_Total"
        Me.ANC4i_Total.ReadOnly = True
        Me.ANC4i_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4i_Total.TabIndex = 1051
        Me.ANC4i_Total.TabStop = False
        Me.ANC4i_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4i_G20
        '
        Me.ANC4i_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4i_G20.Location = New System.Drawing.Point(1045, 799)
        Me.ANC4i_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4i_G20.Name = "ANC4i_G20"
        Me.ANC4i_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4i_G20.TabIndex = 1050
        Me.ANC4i_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4i_U20
        '
        Me.ANC4i_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4i_U20.Location = New System.Drawing.Point(930, 799)
        Me.ANC4i_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4i_U20.Name = "ANC4i_U20"
        Me.ANC4i_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4i_U20.TabIndex = 1049
        Me.ANC4i_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4h_Total
        '
        Me.ANC4h_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4h_Total.Location = New System.Drawing.Point(1160, 760)
        Me.ANC4h_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4h_Total.Name = "ANC4h_Total"
        Me.ANC4h_Total.ReadOnly = True
        Me.ANC4h_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4h_Total.TabIndex = 1048
        Me.ANC4h_Total.TabStop = False
        Me.ANC4h_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4h_G20
        '
        Me.ANC4h_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4h_G20.Location = New System.Drawing.Point(1045, 760)
        Me.ANC4h_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4h_G20.Name = "ANC4h_G20"
        Me.ANC4h_G20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4h_G20.TabIndex = 1047
        Me.ANC4h_G20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4h_U20
        '
        Me.ANC4h_U20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4h_U20.Location = New System.Drawing.Point(930, 760)
        Me.ANC4h_U20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4h_U20.Name = "ANC4h_U20"
        Me.ANC4h_U20.Size = New System.Drawing.Size(104, 26)
        Me.ANC4h_U20.TabIndex = 1046
        Me.ANC4h_U20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4g_Total
        '
        Me.ANC4g_Total.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4g_Total.Location = New System.Drawing.Point(1160, 721)
        Me.ANC4g_Total.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4g_Total.Name = "ANC4g_Total"
        Me.ANC4g_Total.ReadOnly = True
        Me.ANC4g_Total.Size = New System.Drawing.Size(104, 26)
        Me.ANC4g_Total.TabIndex = 1045
        Me.ANC4g_Total.TabStop = False
        Me.ANC4g_Total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ANC4g_G20
        '
        Me.ANC4g_G20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ANC4g_G20.Location = New System.Drawing.Point(1045, 721)
        Me.ANC4g_G20.Margin = New System.Windows.Forms.Padding(4)
        Me.ANC4g_G20.Name = "ANC4g_G20"
        Me.ANC4g_G20.Size = New System.Drawing.Size(104, 26)
    End Sub

End Class
