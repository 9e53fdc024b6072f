Partial Class frmCTC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_21, 19, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_211, 19, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.Label147, 0, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_210, 20, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_210, 19, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_23, 4, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_211, 14, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_18, 2, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_18, 1, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_210, 14, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_211, 13, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_22, 1, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_21, 13, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_211, 12, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_210, 13, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_15, 20, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_21, 12, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_211, 11, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_15, 19, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_210, 12, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_22, 10, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_211, 10, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_22, 4, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_22, 14, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_210, 11, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_211, 5, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_15, 14, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_14, 13, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_211, 4, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_210, 10, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_13, 13, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_22, 12, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_211, 3, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_22, 11, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_210, 5, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_11, 14, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_211, 2, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_15, 13, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_15, 12, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_210, 4, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_211, 1, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_15, 11, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_21, 10, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.Label148, 0, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_210, 3, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_22, 13, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_21, 20, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_21, 5, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.Label149, 0, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_210, 2, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_21, 3, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_21, 4, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_15, 10, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_15, 5, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_210, 1, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_15, 4, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_21, 11, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.Label150, 0, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_15, 3, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_21, 2, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_22, 5, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_15, 1, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_14, 20, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_21, 1, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_14, 19, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_14, 14, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_14, 12, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_22, 3, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_14, 11, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_14, 5, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label151, 0, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_14, 3, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label167, 20, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label168, 19, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label169, 14, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_22, 21, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.Label170, 13, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_22, 2, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.Label171, 12, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label172, 10, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label173, 5, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label174, 4, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label175, 11, 16)
        Me.TableLayoutPanel13.Controls.Add(Me.Label176, 3, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label177, 2, 16)
        Me.TableLayoutPanel13.Controls.Add(Me.Label178, 2, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label179, 1, 16)
        Me.TableLayoutPanel13.Controls.Add(Me.Label180, 11, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_14, 1, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_13, 19, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_13, 14, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_13, 5, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_13, 3, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_13, 2, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_13, 1, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_12, 20, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_12, 19, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_12, 1, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_11, 19, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_11, 13, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_11, 12, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_12, 4, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_12, 10, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_14, 2, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_13, 10, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_14, 10, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_14, 4, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_15, 2, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label181, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_12, 11, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label182, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label183, 0, 15)
        Me.TableLayoutPanel13.Controls.Add(Me.Label184, 0, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_11, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_11, 2, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_11, 3, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_11, 10, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_11, 4, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_11, 5, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label185, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label186, 2, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label187, 11, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label188, 4, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label189, 3, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label190, 2, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label191, 5, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label192, 10, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label193, 11, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label194, 12, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label199, 21, 17)
        Me.TableLayoutPanel13.Controls.Add(Me.Label200, 13, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label201, 14, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label202, 19, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label203, 20, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_13, 11, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_12, 12, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_13, 12, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_12, 14, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label204, 0, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.Label205, 0, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.Label206, 0, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.Label207, 0, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.Label208, 0, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.Label209, 0, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.Label210, 0, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.Label211, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_12, 3, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_12, 2, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_12, 5, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_13, 4, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_16, 1, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_11, 11, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_17, 1, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_19, 11, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_110, 1, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_12, 13, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.Label212, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_17, 2, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_17, 3, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.Label213, 0, 14)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_112, 20, 14)
        Me.TableLayoutPanel13.Controls.Add(Me.Label214, 1, 14)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_11, 20, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_13, 20, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_110, 20, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_16, 20, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_111, 1, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalMN_111, 2, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.MLT1N_111, 3, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M1to4N_111, 4, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M5to9N_111, 5, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.M50Plus_111, 10, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalFN_111, 11, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.FLT1N_111, 12, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F1to4N_111, 13, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F5to9N_111, 14, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.F50Plus_111, 19, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_17, 20, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.PregN_111, 20, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.Label215, 0, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_11, 21, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_12, 21, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_13, 21, 5)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_14, 21, 6)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_15, 21, 7)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_16, 21, 8)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_111, 21, 9)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_17, 21, 10)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_18, 21, 11)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_19, 21, 12)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_110, 21, 13)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_21, 21, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_23, 21, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_210, 21, 21)
        Me.TableLayoutPanel13.Controls.Add(Me.BFeedN_211, 21, 22)
        Me.TableLayoutPanel13.Controls.Add(Me.Label216, 0, 16)
        Me.TableLayoutPanel13.Controls.Add(Me.Label217, 0, 31)
        Me.TableLayoutPanel13.Controls.Add(Me.TotalN_30, 1, 31)
        Me.TableLayoutPanel13.Controls.Add(Me.Label218, 2, 27)
        Me.TableLayoutPanel13.Controls.Add(Me.Label219, 6, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label220, 7, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label221, 8, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label222, 9, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label223, 15, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label224, 16, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label225, 17, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label226, 18, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_23, 6, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_23, 7, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_23, 8, 20)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_22, 6, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_22, 7, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_22, 8, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_22, 9, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_22, 15, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_22, 16, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_22, 17, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_22, 18, 19)
        Me.TableLayoutPanel13.Controls.Add(Me.F25to49N_21, 18, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.F20to24N_21, 17, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.F15to19N_21, 16, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.F10to14N_21, 15, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M25to49N_21, 9, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M20to24N_21, 8, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M15to19N_21, 7, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.M10to14N_21, 6, 18)
        Me.TableLayoutPanel13.Controls.Add(Me.Preg_AlreadyART, 20, 28)
        Me.TableLayoutPanel13.Controls.Add(Me.Label248, 19, 26)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 5)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 33
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(1465, 1242)
        Me.TableLayoutPanel13.TabIndex = 11
        '
        'F25to49N_28
        '
        Me.F25to49N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F25to49N_28.Location = New System.Drawing.Point(1259, 960)
        Me.F25to49N_28.Name = "F25to49N_28"
        Me.F25to49N_28.ReadOnly = True
        Me.F25to49N_28.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_28.TabIndex = 6422
        Me.F25to49N_28.TabStop = False
        Me.F25to49N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_28
        '
        Me.F20to24N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F20to24N_28.Location = New System.Drawing.Point(1207, 960)
        Me.F20to24N_28.Name = "F20to24N_28"
        Me.F20to24N_28.ReadOnly = True
        Me.F20to24N_28.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_28.TabIndex = 6421
        Me.F20to24N_28.TabStop = False
        Me.F20to24N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_28
        '
        Me.F15to19N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15to19N_28.Location = New System.Drawing.Point(1155, 960)
        Me.F15to19N_28.Name = "F15to19N_28"
        Me.F15to19N_28.ReadOnly = True
        Me.F15to19N_28.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_28.TabIndex = 6420
        Me.F15to19N_28.TabStop = False
        Me.F15to19N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_28
        '
        Me.F10to14N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F10to14N_28.Location = New System.Drawing.Point(1103, 960)
        Me.F10to14N_28.Name = "F10to14N_28"
        Me.F10to14N_28.ReadOnly = True
        Me.F10to14N_28.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_28.TabIndex = 6419
        Me.F10to14N_28.TabStop = False
        Me.F10to14N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_28
        '
        Me.M25to49N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M25to49N_28.Location = New System.Drawing.Point(791, 960)
        Me.M25to49N_28.Name = "M25to49N_28"
        Me.M25to49N_28.ReadOnly = True
        Me.M25to49N_28.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_28.TabIndex = 6418
        Me.M25to49N_28.TabStop = False
        Me.M25to49N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_28
        '
        Me.M20to24N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M20to24N_28.Location = New System.Drawing.Point(739, 960)
        Me.M20to24N_28.Name = "M20to24N_28"
        Me.M20to24N_28.ReadOnly = True
        Me.M20to24N_28.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_28.TabIndex = 6417
        Me.M20to24N_28.TabStop = False
        Me.M20to24N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_28
        '
        Me.M15to19N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M15to19N_28.Location = New System.Drawing.Point(687, 960)
        Me.M15to19N_28.Name = "M15to19N_28"
        Me.M15to19N_28.ReadOnly = True
        Me.M15to19N_28.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_28.TabIndex = 6416
        Me.M15to19N_28.TabStop = False
        Me.M15to19N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_28
        '
        Me.M10to14N_28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M10to14N_28.Location = New System.Drawing.Point(635, 960)
        Me.M10to14N_28.Name = "M10to14N_28"
        Me.M10to14N_28.ReadOnly = True
        Me.M10to14N_28.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_28.TabIndex = 6415
        Me.M10to14N_28.TabStop = False
        Me.M10to14N_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_25
        '
        Me.F25to49N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_25.Location = New System.Drawing.Point(1259, 919)
        Me.F25to49N_25.Name = "F25to49N_25"
        Me.F25to49N_25.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_25.TabIndex = 7276
        Me.F25to49N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_25
        '
        Me.F20to24N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_25.Location = New System.Drawing.Point(1207, 919)
        Me.F20to24N_25.Name = "F20to24N_25"
        Me.F20to24N_25.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_25.TabIndex = 7275
        Me.F20to24N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_25
        '
        Me.F15to19N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_25.Location = New System.Drawing.Point(1155, 919)
        Me.F15to19N_25.Name = "F15to19N_25"
        Me.F15to19N_25.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_25.TabIndex = 7274
        Me.F15to19N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_25
        '
        Me.F10to14N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_25.Location = New System.Drawing.Point(1103, 919)
        Me.F10to14N_25.Name = "F10to14N_25"
        Me.F10to14N_25.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_25.TabIndex = 7273
        Me.F10to14N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_25
        '
        Me.M25to49N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_25.Location = New System.Drawing.Point(791, 919)
        Me.M25to49N_25.Name = "M25to49N_25"
        Me.M25to49N_25.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_25.TabIndex = 7268
        Me.M25to49N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_25
        '
        Me.M20to24N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_25.Location = New System.Drawing.Point(739, 919)
        Me.M20to24N_25.Name = "M20to24N_25"
        Me.M20to24N_25.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_25.TabIndex = 7267
        Me.M20to24N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_25
        '
        Me.M15to19N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_25.Location = New System.Drawing.Point(687, 919)
        Me.M15to19N_25.Name = "M15to19N_25"
        Me.M15to19N_25.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_25.TabIndex = 7266
        Me.M15to19N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_25
        '
        Me.M10to14N_25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_25.Location = New System.Drawing.Point(635, 919)
        Me.M10to14N_25.Name = "M10to14N_25"
        Me.M10to14N_25.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_25.TabIndex = 7265
        Me.M10to14N_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_24
        '
        Me.F25to49N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_24.Location = New System.Drawing.Point(1259, 878)
        Me.F25to49N_24.Name = "F25to49N_24"
        Me.F25to49N_24.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_24.TabIndex = 7258
        Me.F25to49N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_24
        '
        Me.F20to24N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_24.Location = New System.Drawing.Point(1207, 878)
        Me.F20to24N_24.Name = "F20to24N_24"
        Me.F20to24N_24.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_24.TabIndex = 7257
        Me.F20to24N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_24
        '
        Me.F15to19N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_24.Location = New System.Drawing.Point(1155, 878)
        Me.F15to19N_24.Name = "F15to19N_24"
        Me.F15to19N_24.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_24.TabIndex = 7256
        Me.F15to19N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_24
        '
        Me.F10to14N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_24.Location = New System.Drawing.Point(1103, 878)
        Me.F10to14N_24.Name = "F10to14N_24"
        Me.F10to14N_24.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_24.TabIndex = 7255
        Me.F10to14N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_24
        '
        Me.M25to49N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_24.Location = New System.Drawing.Point(791, 878)
        Me.M25to49N_24.Name = "M25to49N_24"
        Me.M25to49N_24.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_24.TabIndex = 7250
        Me.M25to49N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_24
        '
        Me.M20to24N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_24.Location = New System.Drawing.Point(739, 878)
        Me.M20to24N_24.Name = "M20to24N_24"
        Me.M20to24N_24.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_24.TabIndex = 7249
        Me.M20to24N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_24
        '
        Me.M15to19N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_24.Location = New System.Drawing.Point(687, 878)
        Me.M15to19N_24.Name = "M15to19N_24"
        Me.M15to19N_24.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_24.TabIndex = 7248
        Me.M15to19N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_24
        '
        Me.M10to14N_24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_24.Location = New System.Drawing.Point(635, 878)
        Me.M10to14N_24.Name = "M10to14N_24"
        Me.M10to14N_24.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_24.TabIndex = 7247
        Me.M10to14N_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_211
        '
        Me.F25to49N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_211.Location = New System.Drawing.Point(1259, 837)
        Me.F25to49N_211.Name = "F25to49N_211"
        Me.F25to49N_211.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_211.TabIndex = 7240
        Me.F25to49N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_211
        '
        Me.F20to24N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_211.Location = New System.Drawing.Point(1207, 837)
        Me.F20to24N_211.Name = "F20to24N_211"
        Me.F20to24N_211.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_211.TabIndex = 7239
        Me.F20to24N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_211
        '
        Me.F15to19N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_211.Location = New System.Drawing.Point(1155, 837)
        Me.F15to19N_211.Name = "F15to19N_211"
        Me.F15to19N_211.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_211.TabIndex = 7238
        Me.F15to19N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_211
        '
        Me.F10to14N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_211.Location = New System.Drawing.Point(1103, 837)
        Me.F10to14N_211.Name = "F10to14N_211"
        Me.F10to14N_211.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_211.TabIndex = 7237
        Me.F10to14N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_211
        '
        Me.M25to49N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_211.Location = New System.Drawing.Point(791, 837)
        Me.M25to49N_211.Name = "M25to49N_211"
        Me.M25to49N_211.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_211.TabIndex = 7232
        Me.M25to49N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_211
        '
        Me.M20to24N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_211.Location = New System.Drawing.Point(739, 837)
        Me.M20to24N_211.Name = "M20to24N_211"
        Me.M20to24N_211.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_211.TabIndex = 7231
        Me.M20to24N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_211
        '
        Me.M15to19N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_211.Location = New System.Drawing.Point(687, 837)
        Me.M15to19N_211.Name = "M15to19N_211"
        Me.M15to19N_211.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_211.TabIndex = 7230
        Me.M15to19N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_211
        '
        Me.M10to14N_211.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_211.Location = New System.Drawing.Point(635, 837)
        Me.M10to14N_211.Name = "M10to14N_211"
        Me.M10to14N_211.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_211.TabIndex = 7229
        Me.M10to14N_211.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_210
        '
        Me.F25to49N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_210.Location = New System.Drawing.Point(1259, 796)
        Me.F25to49N_210.Name = "F25to49N_210"
        Me.F25to49N_210.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_210.TabIndex = 7222
        Me.F25to49N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_210
        '
        Me.F20to24N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_210.Location = New System.Drawing.Point(1207, 796)
        Me.F20to24N_210.Name = "F20to24N_210"
        Me.F20to24N_210.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_210.TabIndex = 7221
        Me.F20to24N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_210
        '
        Me.F15to19N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_210.Location = New System.Drawing.Point(1155, 796)
        Me.F15to19N_210.Name = "F15to19N_210"
        Me.F15to19N_210.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_210.TabIndex = 7220
        Me.F15to19N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_210
        '
        Me.F10to14N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_210.Location = New System.Drawing.Point(1103, 796)
        Me.F10to14N_210.Name = "F10to14N_210"
        Me.F10to14N_210.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_210.TabIndex = 7219
        Me.F10to14N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_210
        '
        Me.M25to49N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_210.Location = New System.Drawing.Point(791, 796)
        Me.M25to49N_210.Name = "M25to49N_210"
        Me.M25to49N_210.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_210.TabIndex = 7214
        Me.M25to49N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_210
        '
        Me.M20to24N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_210.Location = New System.Drawing.Point(739, 796)
        Me.M20to24N_210.Name = "M20to24N_210"
        Me.M20to24N_210.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_210.TabIndex = 7213
        Me.M20to24N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_210
        '
        Me.M15to19N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_210.Location = New System.Drawing.Point(687, 796)
        Me.M15to19N_210.Name = "M15to19N_210"
        Me.M15to19N_210.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_210.TabIndex = 7212
        Me.M15to19N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_210
        '
        Me.M10to14N_210.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_210.Location = New System.Drawing.Point(635, 796)
        Me.M10to14N_210.Name = "M10to14N_210"
        Me.M10to14N_210.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_210.TabIndex = 7211
        Me.M10to14N_210.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_23
        '
        Me.F25to49N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F25to49N_23.Location = New System.Drawing.Point(1259, 755)
        Me.F25to49N_23.Name = "F25to49N_23"
        Me.F25to49N_23.ReadOnly = True
        Me.F25to49N_23.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_23.TabIndex = 6382
        Me.F25to49N_23.TabStop = False
        Me.F25to49N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_23
        '
        Me.F20to24N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F20to24N_23.Location = New System.Drawing.Point(1207, 755)
        Me.F20to24N_23.Name = "F20to24N_23"
        Me.F20to24N_23.ReadOnly = True
        Me.F20to24N_23.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_23.TabIndex = 6381
        Me.F20to24N_23.TabStop = False
        Me.F20to24N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_23
        '
        Me.F15to19N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F15to19N_23.Location = New System.Drawing.Point(1155, 755)
        Me.F15to19N_23.Name = "F15to19N_23"
        Me.F15to19N_23.ReadOnly = True
        Me.F15to19N_23.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_23.TabIndex = 6380
        Me.F15to19N_23.TabStop = False
        Me.F15to19N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_23
        '
        Me.F10to14N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.F10to14N_23.Location = New System.Drawing.Point(1103, 755)
        Me.F10to14N_23.Name = "F10to14N_23"
        Me.F10to14N_23.ReadOnly = True
        Me.F10to14N_23.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_23.TabIndex = 6379
        Me.F10to14N_23.TabStop = False
        Me.F10to14N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_23
        '
        Me.M25to49N_23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.M25to49N_23.Location = New System.Drawing.Point(791, 755)
        Me.M25to49N_23.Name = "M25to49N_23"
        Me.M25to49N_23.ReadOnly = True
        Me.M25to49N_23.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_23.TabIndex = 6378
        Me.M25to49N_23.TabStop = False
        Me.M25to49N_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label145.ForeColor = System.Drawing.Color.Blue
        Me.Label145.Location = New System.Drawing.Point(1259, 624)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(45, 39)
        Me.Label145.TabIndex = 6377
        Me.Label145.Text = "25-49 years"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(1207, 624)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(45, 39)
        Me.Label144.TabIndex = 6376
        Me.Label144.Text = "20-24 years"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(1155, 624)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(45, 39)
        Me.Label143.TabIndex = 6375
        Me.Label143.Text = "15-19 years"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(1103, 624)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(45, 39)
        Me.Label142.TabIndex = 6374
        Me.Label142.Text = "10-14 years"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Location = New System.Drawing.Point(791, 624)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(45, 39)
        Me.Label141.TabIndex = 6373
        Me.Label141.Text = "25-49 years"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label140.ForeColor = System.Drawing.Color.Blue
        Me.Label140.Location = New System.Drawing.Point(739, 624)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(45, 39)
        Me.Label140.TabIndex = 6372
        Me.Label140.Text = "20-24 years"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label139.ForeColor = System.Drawing.Color.Blue
        Me.Label139.Location = New System.Drawing.Point(687, 624)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(45, 39)
        Me.Label139.TabIndex = 6371
        Me.Label139.Text = "15-19 years"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label138.ForeColor = System.Drawing.Color.Blue
        Me.Label138.Location = New System.Drawing.Point(635, 624)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(45, 39)
        Me.Label138.TabIndex = 6370
        Me.Label138.Text = "10-14 years"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F25to49N_110
        '
        Me.F25to49N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_110.Location = New System.Drawing.Point(1259, 508)
        Me.F25to49N_110.Name = "F25to49N_110"
        Me.F25to49N_110.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_110.TabIndex = 7168
        Me.F25to49N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_110
        '
        Me.F20to24N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_110.Location = New System.Drawing.Point(1207, 508)
        Me.F20to24N_110.Name = "F20to24N_110"
        Me.F20to24N_110.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_110.TabIndex = 7167
        Me.F20to24N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_110
        '
        Me.F15to19N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_110.Location = New System.Drawing.Point(1155, 508)
        Me.F15to19N_110.Name = "F15to19N_110"
        Me.F15to19N_110.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_110.TabIndex = 7166
        Me.F15to19N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_110
        '
        Me.F10to14N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_110.Location = New System.Drawing.Point(1103, 508)
        Me.F10to14N_110.Name = "F10to14N_110"
        Me.F10to14N_110.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_110.TabIndex = 7165
        Me.F10to14N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_110
        '
        Me.M25to49N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_110.Location = New System.Drawing.Point(791, 508)
        Me.M25to49N_110.Name = "M25to49N_110"
        Me.M25to49N_110.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_110.TabIndex = 7160
        Me.M25to49N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_110
        '
        Me.M20to24N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_110.Location = New System.Drawing.Point(739, 508)
        Me.M20to24N_110.Name = "M20to24N_110"
        Me.M20to24N_110.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_110.TabIndex = 7159
        Me.M20to24N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_110
        '
        Me.M15to19N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_110.Location = New System.Drawing.Point(687, 508)
        Me.M15to19N_110.Name = "M15to19N_110"
        Me.M15to19N_110.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_110.TabIndex = 7158
        Me.M15to19N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_110
        '
        Me.M10to14N_110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_110.Location = New System.Drawing.Point(635, 508)
        Me.M10to14N_110.Name = "M10to14N_110"
        Me.M10to14N_110.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_110.TabIndex = 7157
        Me.M10to14N_110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_19
        '
        Me.F25to49N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_19.Location = New System.Drawing.Point(1259, 467)
        Me.F25to49N_19.Name = "F25to49N_19"
        Me.F25to49N_19.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_19.TabIndex = 7151
        Me.F25to49N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_19
        '
        Me.F20to24N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_19.Location = New System.Drawing.Point(1207, 467)
        Me.F20to24N_19.Name = "F20to24N_19"
        Me.F20to24N_19.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_19.TabIndex = 7150
        Me.F20to24N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_19
        '
        Me.F15to19N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_19.Location = New System.Drawing.Point(1155, 467)
        Me.F15to19N_19.Name = "F15to19N_19"
        Me.F15to19N_19.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_19.TabIndex = 7149
        Me.F15to19N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_19
        '
        Me.F10to14N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_19.Location = New System.Drawing.Point(1103, 467)
        Me.F10to14N_19.Name = "F10to14N_19"
        Me.F10to14N_19.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_19.TabIndex = 7148
        Me.F10to14N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_19
        '
        Me.M25to49N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_19.Location = New System.Drawing.Point(791, 467)
        Me.M25to49N_19.Name = "M25to49N_19"
        Me.M25to49N_19.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_19.TabIndex = 7143
        Me.M25to49N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_19
        '
        Me.M20to24N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_19.Location = New System.Drawing.Point(739, 467)
        Me.M20to24N_19.Name = "M20to24N_19"
        Me.M20to24N_19.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_19.TabIndex = 7142
        Me.M20to24N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_19
        '
        Me.M15to19N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_19.Location = New System.Drawing.Point(687, 467)
        Me.M15to19N_19.Name = "M15to19N_19"
        Me.M15to19N_19.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_19.TabIndex = 7141
        Me.M15to19N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_19
        '
        Me.M10to14N_19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_19.Location = New System.Drawing.Point(635, 467)
        Me.M10to14N_19.Name = "M10to14N_19"
        Me.M10to14N_19.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_19.TabIndex = 7140
        Me.M10to14N_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_18
        '
        Me.F25to49N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_18.Location = New System.Drawing.Point(1259, 426)
        Me.F25to49N_18.Name = "F25to49N_18"
        Me.F25to49N_18.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_18.TabIndex = 7134
        Me.F25to49N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_18
        '
        Me.F20to24N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_18.Location = New System.Drawing.Point(1207, 426)
        Me.F20to24N_18.Name = "F20to24N_18"
        Me.F20to24N_18.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_18.TabIndex = 7133
        Me.F20to24N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_18
        '
        Me.F15to19N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_18.Location = New System.Drawing.Point(1155, 426)
        Me.F15to19N_18.Name = "F15to19N_18"
        Me.F15to19N_18.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_18.TabIndex = 7132
        Me.F15to19N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_18
        '
        Me.F10to14N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_18.Location = New System.Drawing.Point(1103, 426)
        Me.F10to14N_18.Name = "F10to14N_18"
        Me.F10to14N_18.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_18.TabIndex = 7131
        Me.F10to14N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_18
        '
        Me.M25to49N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_18.Location = New System.Drawing.Point(791, 426)
        Me.M25to49N_18.Name = "M25to49N_18"
        Me.M25to49N_18.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_18.TabIndex = 7126
        Me.M25to49N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_18
        '
        Me.M20to24N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_18.Location = New System.Drawing.Point(739, 426)
        Me.M20to24N_18.Name = "M20to24N_18"
        Me.M20to24N_18.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_18.TabIndex = 7125
        Me.M20to24N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_18
        '
        Me.M15to19N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_18.Location = New System.Drawing.Point(687, 426)
        Me.M15to19N_18.Name = "M15to19N_18"
        Me.M15to19N_18.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_18.TabIndex = 7124
        Me.M15to19N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M10to14N_18
        '
        Me.M10to14N_18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M10to14N_18.Location = New System.Drawing.Point(635, 426)
        Me.M10to14N_18.Name = "M10to14N_18"
        Me.M10to14N_18.Size = New System.Drawing.Size(45, 22)
        Me.M10to14N_18.TabIndex = 7123
        Me.M10to14N_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F25to49N_17
        '
        Me.F25to49N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F25to49N_17.Location = New System.Drawing.Point(1259, 385)
        Me.F25to49N_17.Name = "F25to49N_17"
        Me.F25to49N_17.Size = New System.Drawing.Size(45, 22)
        Me.F25to49N_17.TabIndex = 7117
        Me.F25to49N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F20to24N_17
        '
        Me.F20to24N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F20to24N_17.Location = New System.Drawing.Point(1207, 385)
        Me.F20to24N_17.Name = "F20to24N_17"
        Me.F20to24N_17.Size = New System.Drawing.Size(45, 22)
        Me.F20to24N_17.TabIndex = 7116
        Me.F20to24N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F15to19N_17
        '
        Me.F15to19N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F15to19N_17.Location = New System.Drawing.Point(1155, 385)
        Me.F15to19N_17.Name = "F15to19N_17"
        Me.F15to19N_17.Size = New System.Drawing.Size(45, 22)
        Me.F15to19N_17.TabIndex = 7115
        Me.F15to19N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'F10to14N_17
        '
        Me.F10to14N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.F10to14N_17.Location = New System.Drawing.Point(1103, 385)
        Me.F10to14N_17.Name = "F10to14N_17"
        Me.F10to14N_17.Size = New System.Drawing.Size(45, 22)
        Me.F10to14N_17.TabIndex = 7114
        Me.F10to14N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M25to49N_17
        '
        Me.M25to49N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M25to49N_17.Location = New System.Drawing.Point(791, 385)
        Me.M25to49N_17.Name = "M25to49N_17"
        Me.M25to49N_17.Size = New System.Drawing.Size(45, 22)
        Me.M25to49N_17.TabIndex = 7109
        Me.M25to49N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M20to24N_17
        '
        Me.M20to24N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M20to24N_17.Location = New System.Drawing.Point(739, 385)
        Me.M20to24N_17.Name = "M20to24N_17"
        Me.M20to24N_17.Size = New System.Drawing.Size(45, 22)
        Me.M20to24N_17.TabIndex = 7108
        Me.M20to24N_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'M15to19N_17
        '
        Me.M15to19N_17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.M15to19N_17.Location = New System.Drawing.Point(687, 385)
        Me.M15to19N_17.Name = "M15to19N_17"
        Me.M15to19N_17.Size = New System.Drawing.Size(45, 22)
        Me.M15to19N_17.TabIndex = 7107
    End Sub

End Class
