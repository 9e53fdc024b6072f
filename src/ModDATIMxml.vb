Imports System.Xml
Imports System.IO


''' <summary>
''' Groups routines that turn indicator mapping rows into database queries, write the per-facility
''' totals as a DHIS2 dataValueSet document named DATIM_Upload.xml in the application folder, and
''' POST that file; the generators and the posting functions share that one fixed path, so a post
''' sends whatever the latest generator saved.
''' </summary>
Module ModDATIMxml
    ''' <summary>
    ''' Shared by all three generators; each query result is filled into its "DATIMTable" after
    ''' Clear(), so the table only ever holds the rows of the most recent query.
    ''' </summary>
    Dim UploadDATIMData As New DataSet
    ''' <summary>
    ''' Builds one document covering every checked facility at once, adds one dataValue per orgUnit
    ''' for each mapping row with IndicatorID 100, saves it and posts it. It needs
    ''' Dataset_Facilities loaded, and HSESDB, ModUser.StatusQuarter and ReportingPeriodQuarter set
    ''' beforehand.
    ''' </summary>
    Public Sub GenerateDATIMxml()
        Dim doc As New XmlDocument()

        ' The root gets its namespace, dataSet, period and attributeOptionCombo as attributes, and
        ' every dataValue element built below is appended under it.
        Dim DatavaluesetNode As XmlNode = doc.CreateElement("dataValueSet")
        Dim attr_datavalueset As XmlAttribute = doc.CreateAttribute("xmlns")
        attr_datavalueset.Value = "http://dhis2.org/schema/dxf/2.0"
        DatavaluesetNode.Attributes.Append(attr_datavalueset)

        Dim attr_dataset As XmlAttribute = doc.CreateAttribute("dataSet")
        ' Fixed dataSet identifier for this combined export; GenerateDATIMxmlSlow writes a
        ' different one.
        attr_dataset.Value = "tz1bQ3ZwUKJ"
        DatavaluesetNode.Attributes.Append(attr_dataset)

        Dim attr_period As XmlAttribute = doc.CreateAttribute("period")
        ' One period for the whole document, so every dataValue is reported against
        ' ModUser.StatusQuarter.
        attr_period.Value = ModUser.StatusQuarter
        DatavaluesetNode.Attributes.Append(attr_period)
        ' Modal box showing the period; generation pauses until it is dismissed.
        MsgBox(StatusQuarter)
        Dim attr_attributeOptionCombo As XmlAttribute = doc.CreateAttribute("attributeOptionCombo")
        attr_attributeOptionCombo.Value = "EpvfC3VwOHI"
        DatavaluesetNode.Attributes.Append(attr_attributeOptionCombo)

        doc.AppendChild(DatavaluesetNode)

        Dim dt_masterDATIMmap As DataTable = Dataset_Facilities.Tables("tblCDCIndicatorMapping")

        Dim istr_positive As String
        Dim istr_negative As String
        Dim istr_sql As String

        Dim dtr_masterDATIMmap As DataRow
        Dim dtr_masterDATIMmaps() As DataRow
        ' Only mapping rows with IndicatorID 100 are exported. With none, the loop below never
        ' runs and the saved file holds just the root element.
        dtr_masterDATIMmaps = Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("IndicatorID IN (100)")


        Dim sites As String
        ' The Integer -1 becomes the string "-1", so the IN list is never empty: checked
        ' facilities 12 and 15 give "-1,12,15", and none checked gives "-1".
        sites = -1

        ' Items are late-bound. Each checked item's Text is appended verbatim into the SQL IN
        ' list, so it must be text that list accepts, such as a numeric URSID.
        For Each item In frmImportExport.ListFacility.Items
            If item.Checked = True Then

                sites = sites & "," & item.Text

            End If
        Next


        ' Each mapping row produces one query, and every row that query returns becomes one
        ' dataValue element.
        For Each dtr_masterDATIMmap In dtr_masterDATIMmaps
            UploadDATIMData.Clear()
            ' Both lists are pasted unchanged into IN (...) on IndicatorName, so they must already
            ' be comma-separated, quoted SQL values.
            istr_positive = dtr_masterDATIMmap("Positive_variables")
            istr_negative = dtr_masterDATIMmap("Negative_variables")
            ' The inner query signs each value: names in the positive list count as +Value and
            ' names in the negative list as -Value. Names in neither give Null, and those rows are
            ' dropped by the outer WHERE. For example, 10 positive and 3 negative for one facility
            ' sum to 7. The outer query groups by Region, District and orgUnit and skips
            ' facilities without an orgUnit.
            istr_sql = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit, '" & dtr_masterDATIMmap("dataElement") & "' AS dataElement, '" & dtr_masterDATIMmap("categoryOptionCombo") & "' AS "
            istr_sql = istr_sql & "categoryOptionCombo, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & istr_positive & "), [Value], iif([IndicatorName] IN (" & istr_negative & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON "
            istr_sql = istr_sql & "(AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & dtr_masterDATIMmap("POS") & ") AND AllDataValue.URSID IN (" & sites & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where (NOT "
            istr_sql = istr_sql & "(tblFacilities.orgUnit is NULL)AND NOT (TotalValue IS NULL)) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit"

            '***************** i changed the sql to this to use reporting site
            istr_sql = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit, '" & dtr_masterDATIMmap("dataElement") & "' AS dataElement, '" & dtr_masterDATIMmap("categoryOptionCombo") & "' AS "
            ' dataElement and categoryOptionCombo are embedded as string literals, so every result
            ' row repeats the mapping row's values.
            istr_sql = istr_sql & "categoryOptionCombo, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & istr_positive & "), [Value], iif([IndicatorName] IN (" & istr_negative & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON "
            ' POS must be in both ModConnection.POSID and the mapping row's POS list. For example,
            ' POSID "1,2" and POS "2,3" keep only POS 2.
            istr_sql = istr_sql & "(AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & ModConnection.POSID & ") AND AllDataValue.POS IN (" & dtr_masterDATIMmap("POS") & ")" & " AND AllDataValue.URSID IN (" & sites & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where (NOT "
            istr_sql = istr_sql & "(tblFacilities.orgUnit is NULL)AND NOT (TotalValue IS NULL)) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit"

            Trim(dtr_masterDATIMmap("dataElement").ToString)
            Trim(dtr_masterDATIMmap("categoryOptionCombo").ToString)
            UploadDATIMData.Clear()
            ' Fill opens and closes the connection itself when it is closed. Filling the same
            ' table name after Clear() reuses the table and replaces the previous rows.
            Dim das_DATIMfetch As New SqlClient.SqlDataAdapter(istr_sql, HSESDB)
            das_DATIMfetch.Fill(UploadDATIMData, "DATIMTable")
            Dim dt_DATIMfetch As DataTable = UploadDATIMData.Tables("DATIMTable")
            Dim dtr_DATIMfetch As DataRow
            frmImportExport.ProgressBar1.Value = 0
            ' With zero rows the inner loop never runs, so the count / total_Rows divisions below
            ' cannot divide by zero.
            frmImportExport.ProgressBar1.Maximum = dt_DATIMfetch.Rows.Count
            Dim total_Rows = dt_DATIMfetch.Rows.Count
            Dim count As Integer = 0
            For Each dtr_DATIMfetch In dt_DATIMfetch.Rows
                count += 1
                frmImportExport.ProgressBar1.Value = count
                frmImportExport.ProgressBar1.Refresh()
                ' Shows progress through this mapping row's results. For example, 3 of 12 rows
                ' gives 25%, formatted by the regional settings.
                frmImportExport.Label4.Text = FormatPercent(count / total_Rows)
                frmImportExport.Label4.Refresh()
                frmImportExport.TotalRecord.Text = count
                frmImportExport.TotalRecord.Refresh()
                Dim dataValueNode As XmlNode = doc.CreateElement("dataValue")
                Dim attr_orgUnit As XmlAttribute = doc.CreateAttribute("orgUnit")
                ' orgUnit cannot be Null here because the query excludes facilities with a Null
                ' orgUnit.
                attr_orgUnit.Value = dtr_DATIMfetch("orgUnit")
                dataValueNode.Attributes.Append(attr_orgUnit)

                Dim attr_dataElement As XmlAttribute = doc.CreateAttribute("dataElement")
                ' Left keeps at most 11 characters, so trailing padding or text after the
                ' identifier in the mapping table is not written. The SQL literal above still uses
                ' the full value.
                attr_dataElement.Value = Left(dtr_masterDATIMmap("dataElement"), 11)
                dataValueNode.Attributes.Append(attr_dataElement)

                Dim attr_categoryOptionCombo As XmlAttribute = doc.CreateAttribute("categoryOptionCombo")
                attr_categoryOptionCombo.Value = Left(dtr_masterDATIMmap("categoryOptionCombo"), 11)
                dataValueNode.Attributes.Append(attr_categoryOptionCombo)

                Dim attr_value As XmlAttribute = doc.CreateAttribute("value")
                ' A SUM over non-null signed values, converted to text. It can be negative when
                ' the negative variables outweigh the positive ones.
                attr_value.Value = dtr_DATIMfetch("TotalValue")
                dataValueNode.Attributes.Append(attr_value)

                ' Every mapping row appends to the same root, so the document accumulates values
                ' across all mapping rows before the single save.
                DatavaluesetNode.AppendChild(dataValueNode)
                frmImportExport.ProgressBar1.Value = count
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent(count / total_Rows)
                frmImportExport.Label4.Refresh()
            Next
        Next
        ' Overwrites any earlier file at the fixed path. postXMLData reads this same path, so the
        ' save has to come before the post below.
        doc.Save(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.xml")
        MsgBox("xml document has been successfully generated")
        ' The response text that postXMLData returns is discarded.
        postXMLData()
    End Sub

    ''' <summary>
    ''' Builds, saves and posts a separate document for each checked facility, taking mapping rows
    ''' with Status 100 in SNo order from 1 to 68. Because each facility overwrites the same file
    ''' and posts it right away, save then post must stay inside the per-facility loop.
    ''' </summary>
    Public Sub GenerateDATIMxmlSlow()
        Dim dt_masterDATIMmap As DataTable = Dataset_Facilities.Tables("tblCDCIndicatorMapping")
        Dim dtr_masterDATIMmap As DataRow
        Dim dtr_masterDATIMmaps() As DataRow
        dtr_masterDATIMmaps = Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (100)")

        Dim istr_positive As String
        Dim istr_negative As String
        Dim istr_sql As String
        ' Counts the checked facilities processed so far; it is shown in TotalRecord during each
        ' facility's export.
        Dim count As Integer = 0
        Dim sites As String
        sites = -1
        '**************************************************************************************
        ' i modified this to s single site exporting
        For Each item In frmImportExport.ListFacility.Items
            If item.Checked = True Then
                count = count + 1

                ' A fresh document per facility keeps each upload limited to that facility's
                ' values.
                Dim doc As New XmlDocument()

                Dim DatavaluesetNode As XmlNode = doc.CreateElement("dataValueSet")
                Dim attr_datavalueset As XmlAttribute = doc.CreateAttribute("xmlns")
                attr_datavalueset.Value = "http://dhis2.org/schema/dxf/2.0"
                DatavaluesetNode.Attributes.Append(attr_datavalueset)

                Dim attr_dataset As XmlAttribute = doc.CreateAttribute("dataSet")
                ' Fixed dataSet identifier used for the per-facility uploads, different from the
                ' one in GenerateDATIMxml.
                attr_dataset.Value = "KWRj80vEfHU"
                DatavaluesetNode.Attributes.Append(attr_dataset)

                Dim attr_period As XmlAttribute = doc.CreateAttribute("period")
                attr_period.Value = ModUser.StatusQuarter
                DatavaluesetNode.Attributes.Append(attr_period)

                Dim attr_attributeOptionCombo As XmlAttribute = doc.CreateAttribute("attributeOptionCombo")
                attr_attributeOptionCombo.Value = "EpvfC3VwOHI"
                DatavaluesetNode.Attributes.Append(attr_attributeOptionCombo)

                doc.AppendChild(DatavaluesetNode)


                ' Reset for each facility, so the IN list is "-1," plus one item's Text, for
                ' example "-1,27".
                sites = -1
                sites = sites & "," & item.Text


                ' Mapping rows are exported in SNo order, so the dataValues follow SNo. Rows with
                ' an SNo outside 1 to 68 are never exported.
                For i = 1 To 68
                    dtr_masterDATIMmaps = Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select("Status IN (100) and SNo IN (" & i & ") ") 'only selecting the MER indicators

                    For Each dtr_masterDATIMmap In dtr_masterDATIMmaps
                        UploadDATIMData.Clear()
                        ' Same sign convention as GenerateDATIMxml: positive-list names add their
                        ' Value and negative-list names subtract it.
                        istr_positive = dtr_masterDATIMmap("Positive_variables")
                        istr_negative = dtr_masterDATIMmap("Negative_variables")


                        istr_sql = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit, '" & dtr_masterDATIMmap("dataElement") & "' AS dataElement, '" & dtr_masterDATIMmap("categoryOptionCombo") & "' AS "
                        istr_sql = istr_sql & "categoryOptionCombo, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & istr_positive & "), [Value], iif([IndicatorName] IN (" & istr_negative & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON "

                        ' The POS filter has to match both the connection's POSID list and this
                        ' mapping row's POS list.
                        istr_sql = istr_sql & "(AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & ModConnection.POSID & ") AND AllDataValue.POS IN (" & dtr_masterDATIMmap("POS") & ")" & " AND AllDataValue.URSID IN (" & sites & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where (NOT "


                        istr_sql = istr_sql & "(tblFacilities.orgUnit is NULL)AND NOT (TotalValue IS NULL)) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit"
                        Trim(dtr_masterDATIMmap("dataElement").ToString)
                        Trim(dtr_masterDATIMmap("categoryOptionCombo").ToString)
                        UploadDATIMData.Clear()
                        ' Same fill pattern as GenerateDATIMxml: the shared table is cleared and
                        ' refilled with this mapping row's results only.
                        Dim das_DATIMfetch As New SqlClient.SqlDataAdapter(istr_sql, HSESDB)
                        das_DATIMfetch.Fill(UploadDATIMData, "DATIMTable")
                        Dim dt_DATIMfetch As DataTable = UploadDATIMData.Tables("DATIMTable")
                        Dim dtr_DATIMfetch As DataRow
                        frmImportExport.ProgressBar1.Value = 0
                        ' An empty result leaves the maximum at 0 and skips the loop, so counter /
                        ' total_Rows is never evaluated with zero rows.
                        frmImportExport.ProgressBar1.Maximum = dt_DATIMfetch.Rows.Count
                        Dim total_Rows = dt_DATIMfetch.Rows.Count
                        Dim counter As Integer = 0
                        For Each dtr_DATIMfetch In dt_DATIMfetch.Rows
                            counter += 1
                            frmImportExport.ProgressBar1.Value = counter
                            frmImportExport.ProgressBar1.Refresh()
                            frmImportExport.Label4.Text = FormatPercent(counter / total_Rows)
                            frmImportExport.Label4.Refresh()
                            frmImportExport.TotalRecord.Text = counter
                            frmImportExport.TotalRecord.Refresh()
                            Dim dataValueNode As XmlNode = doc.CreateElement("dataValue")
                            Dim attr_orgUnit As XmlAttribute = doc.CreateAttribute("orgUnit")
                            ' Non-null because the query filters out facilities without an
                            ' orgUnit.
                            attr_orgUnit.Value = dtr_DATIMfetch("orgUnit")
                            dataValueNode.Attributes.Append(attr_orgUnit)

                            Dim attr_dataElement As XmlAttribute = doc.CreateAttribute("dataElement")
                            ' Truncated to 11 characters as in GenerateDATIMxml.
                            attr_dataElement.Value = Left(dtr_masterDATIMmap("dataElement"), 11)
                            dataValueNode.Attributes.Append(attr_dataElement)

                            Dim attr_categoryOptionCombo As XmlAttribute = doc.CreateAttribute("categoryOptionCombo")
                            attr_categoryOptionCombo.Value = Left(dtr_masterDATIMmap("categoryOptionCombo"), 11)
                            dataValueNode.Attributes.Append(attr_categoryOptionCombo)

                            Dim attr_value As XmlAttribute = doc.CreateAttribute("value")
                            attr_value.Value = dtr_DATIMfetch("TotalValue")
                            dataValueNode.Attributes.Append(attr_value)

                            ' Values for all 68 SNo passes accumulate under this facility's root
                            ' until the save below.
                            DatavaluesetNode.AppendChild(dataValueNode)
                            frmImportExport.ProgressBar1.Value = counter
                            frmImportExport.ProgressBar1.Refresh()
                            ' Replaces the percentage set earlier in this iteration with the
                            ' current SNo, and TotalRecord then shows the facility count, not the
                            ' row count.
                            frmImportExport.Label4.Text = i
                            frmImportExport.Label4.Refresh()
                            frmImportExport.TotalRecord.Text = count
                            frmImportExport.TotalRecord.Refresh()
                        Next
                    Next
                Next
                ' Save and post run once per facility, so the server receives one request for each
                ' checked facility.
                doc.Save(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.xml")
                postXMLData()

            End If
        Next
        ' Shown once after all facilities, including when no facility was checked and nothing was
        ' posted.
        MsgBox("xml document has been successfully uploaded to DATIM")
    End Sub

    ''' <summary>
    ''' Runs the same per-mapping-row queries as the XML generators, over every mapping row and all
    ''' checked facilities together, updating the progress bar and labels for each result row.
    ''' </summary>
    Public Sub GenerateDATIMCSV()
        Dim dt_masterDATIMmap As DataTable = Dataset_Facilities.Tables("tblCDCIndicatorMapping")
        Dim dtr_masterDATIMmap As DataRow
        Dim dtr_masterDATIMmaps() As DataRow
        ' Select() with no filter returns every mapping row, unlike the IndicatorID and Status
        ' filters in the XML generators.
        dtr_masterDATIMmaps = Dataset_Facilities.Tables("tblCDCIndicatorMapping").Select()

        Dim istr_positive As String
        Dim istr_negative As String
        Dim istr_sql As String
        Dim count As Integer
        Dim sites As String
        ' Starts the IN list with -1, so with no facility checked it is "-1" and not empty.
        sites = -1
        For Each item In frmImportExport.ListFacility.Items
            If item.Checked = True Then

                sites = sites & "," & item.Text

            End If
        Next
        For Each dtr_masterDATIMmap In dtr_masterDATIMmaps
            UploadDATIMData.Clear()
            ' Pasted into the query as IN lists exactly as in the XML generators.
            istr_positive = dtr_masterDATIMmap("Positive_variables")
            istr_negative = dtr_masterDATIMmap("Negative_variables")

            istr_sql = "Select tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit, '" & dtr_masterDATIMmap("dataElement") & "' AS dataElement, '" & dtr_masterDATIMmap("categoryOptionCombo") & "' AS "
            istr_sql = istr_sql & "categoryOptionCombo, SUM(DATA.TotalValue) AS TotalValue from tblFacilities INNER JOIN (SELECT AllDataValue.URSID, AllDataValue.POS, AllDataValue.ReportPeriod, iif([IndicatorName] IN (" & istr_positive & "), [Value], iif([IndicatorName] IN (" & istr_negative & "), -[Value], Null)) AS TotalValue from AllDataValue INNER JOIN tblIndicatorDefinition ON "
            ' Unlike the per-facility export, POS is filtered only by the mapping row's POS list,
            ' not by ModConnection.POSID.
            istr_sql = istr_sql & "(AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN (" & dtr_masterDATIMmap("POS") & ") AND AllDataValue.URSID IN (" & sites & ") AND AllDataValue.ReportPeriod IN (" & ReportingPeriodQuarter & ")) AS DATA ON (tblFacilities.URSID=DATA.URSID) where (NOT "

            istr_sql = istr_sql & "(tblFacilities.orgUnit is NULL)AND NOT (TotalValue IS NULL)) GROUP BY tblFacilities.Region, tblFacilities.District, tblFacilities.orgUnit"
            Trim(dtr_masterDATIMmap("dataElement").ToString)
            Trim(dtr_masterDATIMmap("categoryOptionCombo").ToString)
            UploadDATIMData.Clear()
            Dim das_DATIMfetch As New SqlClient.SqlDataAdapter(istr_sql, HSESDB)
            ' Refills the shared DATIMTable with this mapping row's results after the Clear()
            ' above.
            das_DATIMfetch.Fill(UploadDATIMData, "DATIMTable")
            Dim dt_DATIMfetch As DataTable = UploadDATIMData.Tables("DATIMTable")
            Dim dtr_DATIMfetch As DataRow
            frmImportExport.ProgressBar1.Value = 0
            frmImportExport.ProgressBar1.Maximum = dt_DATIMfetch.Rows.Count

            Dim total_Rows = dt_DATIMfetch.Rows.Count
            Dim counter As Integer = 0

            ' Result rows only drive the progress display; each iteration sets the same controls
            ' twice with the same values.
            For Each dtr_DATIMfetch In dt_DATIMfetch.Rows
                counter += 1
                frmImportExport.ProgressBar1.Value = counter
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent(counter / total_Rows)
                frmImportExport.Label4.Refresh()
                frmImportExport.TotalRecord.Text = counter
                frmImportExport.TotalRecord.Refresh()
                frmImportExport.ProgressBar1.Value = counter
                frmImportExport.ProgressBar1.Refresh()
                frmImportExport.Label4.Text = FormatPercent(counter / total_Rows)
                frmImportExport.Label4.Refresh()
            Next
        Next

    End Sub
    ''' <summary>
    ''' Reads DATIM_Upload.xml, POSTs it to My.Settings.DatimUrl with Basic authentication, and
    ''' returns the response body when the status is 200 OK, otherwise Nothing. GetResponse raises a
    ''' WebException for error statuses, so those reach the caller as exceptions and not as Nothing.
    ''' </summary>
    Public Function postXMLData() As String
        Dim Getfile As String = My.Settings.DatimUrl

        ' Throws if no generator has saved the file yet.
        Dim xmlfile As String = System.IO.File.ReadAllText(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.xml")

        ' Basic credentials are "user:password" as ISO-8859-1 bytes in Base64. For example, "a:b"
        ' gives bytes 61 3A 62 and the header value "Basic YTpi".
        Dim accountcredentails As String = Convert.ToBase64String(System.Text.Encoding.GetEncoding("ISO-8859-1").GetBytes(My.Settings.DatimUser & ":" & My.Settings.DatimPassword)) 'username and password
        Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(Getfile)
        request.Headers.Add("Authorization", "Basic " & accountcredentails)
        ' ASCII encoding turns any non-ASCII character into '?'. ContentLength comes from this
        ' same array, so the header matches the bytes sent.
        Dim bytedata As Byte() = System.Text.Encoding.ASCII.GetBytes(xmlfile)
        request.ContentType = "Application/xml; encoding='utf-8'"
        request.ContentLength = bytedata.Length
        request.Method = "POST"
        ' Sets TLS 1.2 for the whole process; it has to come before GetRequestStream opens the
        ' connection.
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        Dim stream As System.IO.Stream = request.GetRequestStream()
        stream.Write(bytedata, 0, bytedata.Length)
        stream.Close()
        ' Shown as soon as the body is written, before the response is read, so it appears even
        ' when GetResponse then fails.
        MsgBox("xml document has been successfully uploaded to DATIM")
        ' Using disposes the response and its stream on every exit path, including the early
        ' Return.
        Using response As System.Net.HttpWebResponse = request.GetResponse()
        If response.StatusCode = Net.HttpStatusCode.OK Then
            Using sr As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
            Dim result As String = sr.ReadToEnd()
            MsgBox("xml document has been successfully uploaded to DATIM Robin")
            Return result
            End Using
        End If
        End Using

        ' Reached for success statuses other than 200, such as 201 or 202.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same upload as postXMLData but with the DatimUser2 and DatimPassword2 settings. It does not
    ''' set the security protocol, so it uses whatever protocol is in effect for the process.
    ''' </summary>
    Public Function postXMLDataWellalor() As String
        Dim Getfile As String = My.Settings.DatimUrl

        Dim xmlfile As String = System.IO.File.ReadAllText(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.xml")
        ' Same "user:password" to ISO-8859-1 to Base64 construction as postXMLData, with the
        ' second pair of settings.
        Dim accountcredentails As String = Convert.ToBase64String(System.Text.Encoding.GetEncoding("ISO-8859-1").GetBytes(My.Settings.DatimUser2 & ":" & My.Settings.DatimPassword2)) 'username and password
        Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(Getfile)
        request.Headers.Add("Authorization", "Basic " & accountcredentails)
        Dim bytedata As Byte() = System.Text.Encoding.ASCII.GetBytes(xmlfile)
        request.ContentType = "Application/xml; encoding='utf-8'"
        request.ContentLength = bytedata.Length
        request.Method = "POST"

        Dim stream As System.IO.Stream = request.GetRequestStream()
        stream.Write(bytedata, 0, bytedata.Length)
        stream.Close()
        MsgBox("xml document has been successfully uploaded to DATIM")
        ' Returns the body only on 200 OK; error statuses throw from GetResponse, as in
        ' postXMLData.
        Using response As System.Net.HttpWebResponse = request.GetResponse()
        If response.StatusCode = Net.HttpStatusCode.OK Then
            Using sr As System.IO.StreamReader = New System.IO.StreamReader(response.GetResponseStream())
            Dim result As String = sr.ReadToEnd()
            Return result
            End Using
        End If
        End Using

        Return Nothing
    End Function

    ''' <summary>
    ''' Loads DATIM_Upload.xml, then appends an empty line to DATIM_Upload.csv, creating the file if
    ''' it does not exist. Load runs first, so a missing or malformed XML file throws before the CSV
    ''' is opened.
    ''' </summary>
    Public Function xmltocsv()
        Dim doc As New XmlDocument()
        doc.Load(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.xml")
        ' True opens the file for appending, so earlier contents are kept.
        Dim sw As New System.IO.StreamWriter(My.Application.Info.DirectoryPath & "\" & "DATIM_Upload.csv", True)
        Dim txt As String = ""

        sw.WriteLine(txt)
        sw.Close()
        MsgBox("csv")
    End Function


End Module
