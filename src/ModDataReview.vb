Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Office.Interop.PowerPoint
Imports Microsoft.Office.Core.MsoTextOrientation
Imports System.Data.SqlClient
Imports System.Drawing.Text

''' <summary>
''' Module-level fields carry state between the methods below, so GenSlides, AddSlide, AddSlideColor
''' and GenSlidesColor must run one at a time. AddSlide reads dtPivotRange directly instead of
''' taking it as a parameter.
''' </summary>
Module ModDataReview
    ''' <summary>
    ''' Shared across calls. GenSlides expects a tblDataReviewIndicators table to be present
    ''' already. For each indicator it adds, and later removes, the tblDataReviewData and
    ''' tblDataReviewComments tables.
    ''' </summary>
    Public DataSet_DataReview As New DataSet
    ''' <summary>
    ''' Pivot with one row per facility group: URSID, Facility, one text column per checked period,
    ''' and a final reasons column. Its columns are rebuilt on every GenSlides run.
    ''' </summary>
    Dim dtPivot As New DataTable
    ''' <summary>
    ''' Holds at most eight pivot rows: the page currently being drawn by AddSlide.
    ''' </summary>
    Dim dtPivotRange As New DataTable
    Dim SSQL, sSQLc As String, DataReview_program As String = "", DataReview_programTemp As String = "", Perc As String
    Dim dr As DataRow
    ''' <summary>
    ''' slidenumber is the insertion index for the next slide, so slides appear in the order they
    ''' are added.
    ''' </summary>
    Dim FacNum, PerNum, NumberOfColumns, NumberOfRows, slidenumber As Integer
    Dim QuarterRow() As DataRow
    Dim Num As Integer, Den As Integer
    ''' <summary>
    ''' Position within dtPivot.Rows, used to copy rows by index while paging.
    ''' </summary>
    Public loopCounter As Integer
    Dim GreenColour, YellowColour As Integer
    Dim dtrow4 As DataRow
    ''' <summary>
    ''' RGB channels for the colour grid. GenSlidesColor sets them, and AddSlideColor also advances
    ''' B once per cell.
    ''' </summary>
    Dim R As Integer, G As Integer, B As Integer
    Public Sub GenSlides(ByVal FolderBrowserDialog1 As FolderBrowserDialog)
        dtPivot.Clear()
        ' Columns left over from an earlier run must go first. Columns.Add throws on a duplicate
        ' column name, and the period columns must match the current selection.
        DeleteTablecolumns()
        slidenumber = 0
        DataReview_programTemp = ""
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            dtPivot.Columns.Add("URSID", GetType(Integer))
            dtPivot.Columns.Add("Facility", GetType(String))
            Dim lastreportingperiod As String = Nothing
            ' Walks the list backwards, so period columns are added in reverse list order.
            ' lastreportingperiod ends as the checked item with the lowest index. Example: if
            ' items 1 and 3 are checked, columns are added for 3 then 1, and lastreportingperiod
            ' is item 1's text.
            For i As Integer = frmImportExport.ListPeriod.Items.Count - 1 To 0 Step -1
                If frmImportExport.ListPeriod.Items(i).Checked Then
                    dtPivot.Columns.Add(frmImportExport.ListPeriod.Items(i).SubItems(1).Text, GetType(String))
                    lastreportingperiod = frmImportExport.ListPeriod.Items(i).SubItems(1).Text
                End If
            Next
            dtPivot.Columns.Add("Reasons for proportion attained On the last quarter", GetType(String))
            ' NumberOfRows is overwritten again before each AddSlide call.
            NumberOfRows = FacNum
            ' Presentations.Add with msoFalse creates the presentation without a window, so
            ' PowerPoint does its work unseen.
            Dim Pres As Presentation = CType(CreateObject("Powerpoint.Application"), Microsoft.Office.Interop.PowerPoint.Application).Presentations.Add(MsoTriState.msoFalse)
            For Each item In frmImportExport.ListProgram.Items
                If item.Checked = True Then
                    level = item.SubItems(1).Text
                    ' level and ID are column expressions spliced into the SQL below. ID is
                    ' qualified with tblFacilities, so it can be used inside the facility
                    ' subquery.
                    ID = "tblFacilities." & item.SubItems(2).Text
                    Dim IndicatorsIDrows As DataRow()
                    Dim dtTempTable As DataTable = DataSet_DataReview.Tables("tblDataReviewIndicators")
                    ' POSID is a comma-separated list spliced into an IN filter. Only the
                    ' indicators it names produce slides.
                    IndicatorsIDrows = DataSet_DataReview.Tables("tblDataReviewIndicators").Select("IndicatorID IN (" + POSID + ")")
                    dtPivot.Clear()
                    For Each row As DataRow In IndicatorsIDrows
                        ' Fill would append rows to existing tables. Removing them lets each
                        ' indicator start from fresh tables built from its own query's schema.
                        If DataSet_DataReview.Tables.Contains("tblDataReviewData") Then
                            DataSet_DataReview.Tables("tblDataReviewData").Clear()
                            DataSet_DataReview.Tables("tblDataReviewComments").Clear()
                            DataSet_DataReview.Tables.Remove("tblDataReviewData")
                            DataSet_DataReview.Tables.Remove("tblDataReviewComments")
                        End If
                        DataReview_program = row("Program")
                        ' A divider slide is added whenever the Program value differs from the
                        ' previous indicator's. A program that reappears after a different one
                        ' gets another divider.
                        If DataReview_program <> DataReview_programTemp Then
                            slidenumber += 1
                            AddSlideBlankPage(Pres, slidenumber, DataReview_program)
                            DataReview_programTemp = row("Program")
                        End If

                        ' Per facility group and period, sums the numerator values: indicator
                        ' names in the positive list add their value, names in the negative list
                        ' subtract it, and others are dropped by the IS NOT NULL filter. The
                        ' denominator is summed the same way and LEFT JOINed, so a period with no
                        ' denominator rows returns a null TotalValue_Den. OrderID is YearName
                        ' followed by 1 to 4 for the quarter; for example, Jul-Sep gives YearName
                        ' then 3. Sorting on it puts rows in chronological order.
                        SSQL = "SELECT " & level & " AS Facility, " & ID & " AS URSID, OrderID, ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" &
                            " FROM tblFacilities INNER JOIN ( SELECT OrderID, DATA4.URSID, DATA4.ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den FROM " &
                            "(SELECT URSID, ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null)))) AS OrderID, Quarter, YearName, sum(TotalValue) AS TotalValue_Num FROM (" &
                            "SELECT *, CONCAT(SemiAnnual, ' ', FY) AS SemiYear " &
                            "FROM (" &
                            "SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & row("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & row("Negative_variables_Num") & "), -[Value], Null)) AS TotalValue FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & row("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID) AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName) AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2 WHERE IIF([IndicatorName] IN (" & row("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & row("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3   GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA4" &
                            " LEFT JOIN" &
                            " (SELECT URSID, ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY) AS SemiYear FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & row("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & row("Negative_variables_Den") & "), -[Value], Null)) AS TotalValue FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & row("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID) AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName) AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2 WHERE IIF([IndicatorName] IN (" & row("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & row("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3   GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName AND DATA4.URSID=DATA5.URSID)" &
                            " GROUP BY DATA4.ReportPeriodName, OrderID, DATA4.URSID) AS DATA6 ON (DATA6.URSID=tblFacilities.URSID)" &
                            " GROUP BY " & level & ", " & ID & ", OrderID, ReportPeriodName" &
                            " ORDER BY OrderID, " & level & ""

                        ' Loads comments for this indicator, but only for the last reporting
                        ' period. Facilities are mapped to the same ID column used to group the
                        ' data query.
                        sSQLc = "SELECT tblComments.* FROM tblComments where tblComments.IndicatorID IN (" & row("IndicatorID") & ") and tblComments.URSID IN (SELECT " & ID & " FROM tblFacilities WHERE URSID IN (" & Facilities & ")) and tblComments.ReportPeriod IN (" & ReportingPeriodQuarterLast & ")"
                        Dim da As New SqlDataAdapter(SSQL, HSESDB)
                        ' The nested data query gets 90 seconds. The comments adapter keeps the
                        ' default timeout.
                        da.SelectCommand.CommandTimeout = 90
                        Dim da2 As New SqlDataAdapter(sSQLc, HSESDB)
                        da.Fill(DataSet_DataReview, "tblDataReviewData")
                        da2.Fill(DataSet_DataReview, "tblDataReviewComments")
                        Dim data_result As DataTable = DataSet_DataReview.Tables("tblDataReviewData")
                        Dim comments_result As DataTable = DataSet_DataReview.Tables("tblDataReviewComments")

                        If HSESDB.State = ConnectionState.Closed Then
                            HSESDB.Open()
                        End If
                        Dim recordCount As Integer = 0
                        ' With no data rows the indicator produces no table slide, though its
                        ' divider slide may already exist.
                        If data_result.Rows.Count > 0 Then
                            For Each dtrow2 As DataRow In data_result.Rows
                                recordCount += 1
                                If IsDBNull(dtrow2("TotalValue_Num")) = False Then
                                    ' Val returns a Double, and assigning it to the Integer Num
                                    ' rounds any fractional sum to a whole number.
                                    Num = Val(dtrow2("TotalValue_Num"))
                                Else
                                    Num = 0
                                End If
                                If IsDBNull(dtrow2("TotalValue_Den")) = False Then
                                    Den = Val(dtrow2("TotalValue_Den"))
                                Else
                                    Den = 0
                                End If
                                ' Only a positive denominator yields a percentage. Zero or
                                ' negative leaves Perc empty, so the cell reads like "5/0 ".
                                If Den > 0 Then
                                    Perc = FormatPercent(Num / Den, 0)
                                Else
                                    Perc = ""
                                End If
                                ' Finds the facility's pivot row, so each facility gets one row
                                ' and each period fills its own column. Example: Num 3 and Den 4
                                ' give FormatPercent(0.75, 0), stored as "3/4 75%".
                                QuarterRow = dtPivot.Select("URSID = " & dtrow2("URSID") & "")
                                If QuarterRow.Count > 0 Then
                                    QuarterRow(0)(dtrow2("ReportPeriodName")) = "" & Num & "/" & Den & " " & Perc
                                Else
                                    dtPivot.Rows.Add(dtrow2("URSID"), dtrow2("Facility"))
                                    QuarterRow = dtPivot.Select("URSID = " & dtrow2("URSID") & "")
                                    If QuarterRow.Count > 0 Then
                                        QuarterRow(0)(dtrow2("ReportPeriodName")) = "" & Num & "/" & Den & " " & Perc
                                    End If
                                End If
                                If frmImportExport.CheckPoor.Checked Then
                                    If lastreportingperiod = dtrow2("ReportPeriodName") Then
                                        ' With the poor-only option, a facility is dropped when
                                        ' its last-period proportion reaches the green threshold,
                                        ' or its numerator or denominator is zero. Example: green
                                        ' 80 and 9/10 = 90 removes the row. Den = Nothing is the
                                        ' same test as Den = 0 for an Integer.
                                        If (((Num / Den) * 100) >= Val(row("GreenColor"))) Or Den = 0 Or Den = Nothing Or Num = 0 Then
                                            ' These rows were added without AcceptChanges, so
                                            ' Delete removes them from dtPivot outright rather
                                            ' than leaving them marked as deleted.
                                            QuarterRow(0).Delete()
                                        End If
                                    End If
                                End If
                            Next
                            ' Each comment goes into its facility's reasons column. If a facility
                            ' has several comments, the last one read wins. Comments for
                            ' facilities with no pivot row are ignored.
                            For Each dtrow3 As DataRow In comments_result.Rows
                                QuarterRow = dtPivot.Select("URSID = " & dtrow3("URSID") & "")
                                If QuarterRow.Count > 0 Then
                                    QuarterRow(0)("Reasons for proportion attained On the last quarter") = dtrow3("Comments1")
                                End If
                            Next
                            ' Clone copies the schema only, giving an empty page table with the
                            ' same columns.
                            dtPivotRange = dtPivot.Clone()
                            loopCounter = 0
                            For Each dtrow4 In dtPivot.Rows
                                dr = dtPivotRange.NewRow()
                                For index As Integer = 0 To dtPivot.Columns.Count - 1
                                    dr(dtPivotRange.Columns(index).ColumnName) = dtPivot.Rows(loopCounter)(index)
                                Next
                                dtPivotRange.Rows.Add(dr)
                                loopCounter += 1

                                ' Emits a table slide after every eighth row and after the final
                                ' row. Example: 19 rows give slides of 8, 8 and 3 rows.
                                If (loopCounter Mod 8) = 0 Or loopCounter = dtPivot.Rows.Count Then
                                    slidenumber += 1
                                    NumberOfColumns = dtPivotRange.Columns.Count
                                    NumberOfRows = dtPivotRange.Rows.Count
                                    ' The threshold values from the indicator row are converted to
                                    ' Integer here. AddSlide compares whole percentages against
                                    ' them.
                                    AddSlide(Pres, slidenumber, row("Description"), NumberOfRows, NumberOfColumns, row("GreenColor"), row("YellowColor"), row("RedColor"))
                                    ' AddSlide has already read dtPivotRange, so the page can now
                                    ' be reset with a fresh clone for the next eight rows.
                                    dtPivotRange.Clear()
                                    dtPivotRange = dtPivot.Clone()
                                End If
                            Next
                            dtPivot.Clear()
                            dtPivot.Dispose()
                            dtPivotRange.Clear()
                            dtPivotRange.Dispose()
                        End If
                    Next
                End If
            Next
            ' A write password makes the saved file open read-only unless the password is
            ' supplied.
            Pres.WritePassword = "1"
            ' The third argument embeds TrueType fonts in the saved file.
            Pres.SaveAs(FolderBrowserDialog1.SelectedPath + "\Data Review", PpSaveAsFileType.ppSaveAsDefault, MsoTriState.msoTrue)
            MsgBox("Data review ppt generated at " + FolderBrowserDialog1.SelectedPath)
            Dim pptApp As Microsoft.Office.Interop.PowerPoint.Application = Pres.Application
            Pres.Close()
            ' PowerPoint is quit only if no other presentation is open, so a user's own
            ' presentations stay open.
            If pptApp.Presentations.Count = 0 Then pptApp.Quit()
        End If
    End Sub
    ''' <summary>
    ''' Adds a divider slide holding only the program name in large centred text, in a wide textbox
    ''' placed partway down the slide.
    ''' </summary>
    Private Sub AddSlideBlankPage(ByVal Pres As Presentation, ByVal SlideNumber As Integer, ByVal ProgramArea As String)
        Dim objSlide As Slide, objText As TextRange
        Dim shp As Microsoft.Office.Interop.PowerPoint.Shape
        objSlide = Pres.Slides.Add(SlideNumber, PpSlideLayout.ppLayoutBlank)
        shp = objSlide.Shapes.AddTextbox(msoTextOrientationHorizontal, 0.0!, 200.0!, 960.0!, 350.0!)
        shp.TextFrame.TextRange.ParagraphFormat.Alignment = PpParagraphAlignment.ppAlignCenter
        objText = shp.TextFrame.TextRange
        With objText
            .Text = ProgramArea
            .Font.Name = "Arial"
            .Font.Bold = MsoTriState.msoTrue
            .Font.Size = 70
            .Font.Shadow = MsoTriState.msoCTrue
            .Font.Underline = MsoTriState.msoCTrue
        End With
    End Sub
    ''' <summary>
    ''' Draws one page as a table. The table has NumberOfColumns - 1 columns, because the URSID
    ''' column is never shown, plus two header rows. Row 1 carries the title. Row 2 carries period
    ''' headers. After that comes one row per page row, with period cells coloured by thresholds.
    ''' </summary>
    Private Sub AddSlide(ByVal Pres As Presentation, ByVal SlideNumber As Integer, ByVal strTitle As String, ByVal NumberOfRows As Integer, ByVal NumberOfColumns As Integer, ByVal GreenColour As Integer, ByVal YellowColour As Integer, ByVal RedColour As Integer)
        Dim objSlide As Slide, objText As Microsoft.Office.Interop.PowerPoint.TextRange
        Dim shp As Microsoft.Office.Interop.PowerPoint.Shape
        Dim shp2 As Microsoft.Office.Interop.PowerPoint.Shape
        objSlide = Pres.Slides.Add(SlideNumber, PpSlideLayout.ppLayoutBlank)
        shp = objSlide.Shapes.AddTextbox(msoTextOrientationHorizontal, 20.0!, 10.0!, 1000.0!, 100.0!)
        objText = shp.TextFrame.TextRange
        With objText
            .Font.Name = "Arial"
            .Font.Bold = MsoTriState.msoTrue
            .Font.Size = 20
        End With
        ' Example: four periods make dtPivotRange 7 columns wide, so the table has 6 columns.
        ' Table column c shows pivot column c: Facility, four periods, then reasons.
        shp2 = objSlide.Shapes.AddTable(NumberOfRows + 2, NumberOfColumns - 1, 0.0!, 0.0!, Pres.PageSetup.SlideWidth - 1, 450.0!)
        Dim table As Microsoft.Office.Interop.PowerPoint.Table = shp2.Table
        Dim rowIndex As Integer = 0
        table.Columns(1).Width = 260
        For i As Integer = 2 To NumberOfColumns - 1
            table.Columns(i).Width = 90
        Next
        ' Widens the last table column, the reasons column, overriding the 90 set by the loop.
        table.Columns(NumberOfColumns - 1).Width = 340
        table.Rows(1).Height = 60
        table.Rows(2).Height = 60
        For i As Integer = 3 To NumberOfRows + 2
            table.Rows(i).Height = 51
        Next
        ' Merges the first row into a single cell across the full width for the title.
        table.Cell(1, 1).Merge(table.Cell(1, NumberOfColumns - 1))
        Dim cellIndex As Integer = 0
        Dim rowsIndexNonMerge As Integer = 0
        For Each row As Microsoft.Office.Interop.PowerPoint.Row In table.Rows
            rowIndex += 1
            cellIndex = 0
            rowsIndexNonMerge = 0
            For Each cell As Microsoft.Office.Interop.PowerPoint.Cell In row.Cells
                cellIndex += 1
                Dim textFrame As TextFrame = cell.Shape.TextFrame
                If rowIndex <= 2 Then
                    If rowIndex = 1 Then
                        textFrame.TextRange.Text = strTitle
                        textFrame.TextRange.Font.Size = 20
                    ElseIf rowIndex = 2 Then
                        ' Header cells 2 onward take the pivot column name at the same index, so
                        ' the last header is the reasons column name. Cell 1, above Facility,
                        ' stays blank.
                        If (cellIndex > 1) And (cellIndex < NumberOfColumns) Then
                            textFrame.TextRange.Text = dtPivotRange.Columns(cellIndex).ColumnName
                            textFrame.TextRange.Font.Name = "Arial"
                        ElseIf cellIndex = 1 Then

                        ElseIf cellIndex = NumberOfColumns Then
                            textFrame.TextRange.Text = "Reasons for proportion attained On the last quarter"
                        End If
                        textFrame.TextRange.Font.Size = 14
                        textFrame.TextRange.Font.Bold = MsoTriState.msoTrue
                    End If
                    textFrame.VerticalAnchor = MsoVerticalAnchor.msoAnchorMiddle ' verticle center
                    textFrame.HorizontalAnchor = MsoHorizontalAnchor.msoAnchorCenter ' honrizontal center
                    textFrame.TextRange.ParagraphFormat.Alignment = PpParagraphAlignment.ppAlignCenter
                Else
                    rowsIndexNonMerge += 1
                    ' Table columns before the last get data cells. Column 1 is Facility, written
                    ' as-is, and the middle columns are period strings.
                    If rowsIndexNonMerge < NumberOfColumns - 1 Then
                        If IsDBNull(dtPivotRange.Rows(rowIndex - 3)(rowsIndexNonMerge)) = False Then
                            If rowsIndexNonMerge > 1 And rowsIndexNonMerge < (NumberOfColumns - 1) Then
                                ' Splits "3/4 75%" on the space into "3/4" and "75%", then strips
                                ' "%" to get 75. The cell shows the ratio and the percentage on
                                ' two lines. An empty percentage is not numeric, so it gets no
                                ' fill.
                                Dim sArr() As String = Split(dtPivotRange.Rows(rowIndex - 3)(rowsIndexNonMerge), " ")
                                Dim Perc() As String = Split(sArr(1), "%")
                                table.Cell(rowIndex, rowsIndexNonMerge).Shape.TextFrame.TextRange.Text = "" & sArr(0) & " " + vbNewLine + sArr(1) & ""
                                If IsNumeric(Perc(0)) Then
                                    Dim percNumber As Integer
                                    percNumber = Perc(0)
                                    ' Bands are checked from the top down. With green 80, yellow
                                    ' 50 and red 0, 75 is filled yellow. A value below the red
                                    ' threshold keeps its default fill.
                                    If percNumber >= GreenColour Then
                                        table.Cell(rowIndex, rowsIndexNonMerge).Shape.Fill.ForeColor.RGB = RGB(50, 205, 50)
                                    ElseIf percNumber >= YellowColour Then
                                        table.Cell(rowIndex, rowsIndexNonMerge).Shape.Fill.ForeColor.RGB = RGB(255, 245, 0)
                                    ElseIf percNumber >= RedColour Then
                                        table.Cell(rowIndex, rowsIndexNonMerge).Shape.Fill.ForeColor.RGB = RGB(255, 0, 0)
                                        ' Red cells also get a light text colour to stay readable
                                        ' against the red fill.
                                        table.Cell(rowIndex, rowsIndexNonMerge).Shape.TextFrame.TextRange.Font.Color.RGB = RGB(102, 255, 255)
                                    End If
                                End If
                                textFrame.VerticalAnchor = MsoVerticalAnchor.msoAnchorMiddle ' verticle center
                                textFrame.HorizontalAnchor = MsoHorizontalAnchor.msoAnchorCenter ' honrizontal center
                                textFrame.TextRange.ParagraphFormat.Alignment = PpParagraphAlignment.ppAlignCenter

                            Else
                                table.Cell(rowIndex, rowsIndexNonMerge).Shape.TextFrame.TextRange.Text = dtPivotRange.Rows(rowIndex - 3)(rowsIndexNonMerge)
                            End If
                        End If
                        textFrame.TextRange.Paragraphs(0, textFrame.TextRange.Text.Length).Font.Size = 16
                    Else
                        If IsDBNull(dtPivotRange.Rows(rowIndex - 3)(rowsIndexNonMerge)) = False Then
                            table.Cell(rowIndex, rowsIndexNonMerge).Shape.TextFrame.TextRange.Text = dtPivotRange.Rows(rowIndex - 3)(rowsIndexNonMerge)
                            textFrame.TextRange.Paragraphs(0, textFrame.TextRange.Text.Length).Font.Size = 12
                        End If
                    End If


                End If

            Next
        Next
    End Sub
    Private Sub DeleteTablecolumns()
        ' Removes columns from the end, so earlier indices stay valid as the collection shrinks.
        For i As Integer = dtPivot.Columns.Count - 1 To 0 Step -1
            dtPivot.Columns.RemoveAt(i)
        Next
    End Sub
    ''' <summary>
    ''' Builds a colour grid slide with NumberOfRows + 14 rows and NumberOfColumns + 20 columns.
    ''' Each cell shows and is filled with the current R,G,B, and B rises by one per cell. Widths
    ''' and heights are fixed only for the first NumberOfColumns columns and NumberOfRows rows.
    ''' </summary>
    Private Sub AddSlideColor(ByVal Pres As Presentation, ByVal SlideNumber As Integer, ByVal NumberOfRows As Integer, ByVal NumberOfColumns As Integer)
        Dim objSlide As Slide, objText As Microsoft.Office.Interop.PowerPoint.TextRange
        Dim shp As Microsoft.Office.Interop.PowerPoint.Shape
        Dim shp2 As Microsoft.Office.Interop.PowerPoint.Shape
        objSlide = Pres.Slides.Add(SlideNumber, PpSlideLayout.ppLayoutBlank)
        shp = objSlide.Shapes.AddTextbox(msoTextOrientationHorizontal, 20.0!, 10.0!, 1000.0!, 100.0!)
        objText = shp.TextFrame.TextRange
        With objText
            .Font.Name = "Arial"
            .Font.Bold = MsoTriState.msoTrue
            .Font.Size = 20
        End With
        ' The grid size depends on NumberOfRows and NumberOfColumns as GenSlides last left them.
        shp2 = objSlide.Shapes.AddTable(NumberOfRows + 14, NumberOfColumns + 20, 0.0!, 0.0!, Pres.PageSetup.SlideWidth - 1, 450.0!)
        Dim table As Microsoft.Office.Interop.PowerPoint.Table = shp2.Table
        Dim rowIndex As Integer = 0
        For i As Integer = 1 To NumberOfColumns
            table.Columns(i).Width = 40
        Next
        For i As Integer = 1 To NumberOfRows
            table.Rows(i).Height = 40
        Next
        Dim cellIndex As Integer = 0
        For Each row As Microsoft.Office.Interop.PowerPoint.Row In table.Rows
            rowIndex += 1
            cellIndex = 0
            For Each cell As Microsoft.Office.Interop.PowerPoint.Cell In row.Cells
                cellIndex += 1
                Dim textFrame As TextFrame = cell.Shape.TextFrame
                ' Cells are filled row by row, so B runs along each row and continues into the
                ' next.
                table.Cell(rowIndex, cellIndex).Shape.TextFrame.TextRange.Text = R & "," & G & "," & B
                table.Cell(rowIndex, cellIndex).Shape.Fill.ForeColor.RGB = RGB(R, G, B)
                B += 1
                textFrame.VerticalAnchor = MsoVerticalAnchor.msoAnchorMiddle ' verticle center
                textFrame.HorizontalAnchor = MsoHorizontalAnchor.msoAnchorCenter ' honrizontal center
                textFrame.TextRange.ParagraphFormat.Alignment = PpParagraphAlignment.ppAlignCenter
                textFrame.TextRange.Paragraphs(0, textFrame.TextRange.Text.Length).Font.Size = 12
            Next
        Next
    End Sub
    ''' <summary>
    ''' Writes colour swatch slides for R 169 and 170 across G values 1 to 255. Every slide is
    ''' inserted at index 1, so newer slides come before older ones.
    ''' </summary>
    Public Sub GenSlidesColor(ByVal FolderBrowserDialog1 As FolderBrowserDialog)
        slidenumber = 0
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Pres As Presentation = CType(CreateObject("Powerpoint.Application"), Microsoft.Office.Interop.PowerPoint.Application).Presentations.Add(MsoTriState.msoFalse)
            ' slidenumber is set to 1 here and is not increased again, so each AddSlideColor call
            ' inserts at the front.
            slidenumber += 1
            R = 169
            Do While R <= 170
                G = 1
                Do While G <= 255
                    B = 1
                    Do While B <= 255
                        AddSlideColor(Pres, slidenumber, NumberOfRows, NumberOfColumns)
                        ' Shows slidenumber as progress and refreshes the label, so it repaints
                        ' during this long blocking loop.
                        frmImportExport.Label4.Text = slidenumber
                        frmImportExport.Label4.Refresh()
                        B += 1
                    Loop
                    G += 1
                Loop
                R += 1
            Loop
            ' The same save-and-close sequence as GenSlides: read-only without the write password,
            ' and PowerPoint is quit only when no other presentation remains.
            Pres.WritePassword = "1"
            Pres.SaveAs(FolderBrowserDialog1.SelectedPath + "\Colorcodes", PpSaveAsFileType.ppSaveAsDefault, MsoTriState.msoTrue)
            MsgBox("Color code ppt generated at " + FolderBrowserDialog1.SelectedPath)
            Dim pptApp As Microsoft.Office.Interop.PowerPoint.Application = Pres.Application
            Pres.Close()
            If pptApp.Presentations.Count = 0 Then pptApp.Quit()
        End If
    End Sub
End Module
