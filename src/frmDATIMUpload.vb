' Builds and sends DATIM data. One button writes a dataValueSet XML document with a single fixed
' data value to the program's folder, and another hands off to GenerateDATIMxml. The third sends
' an HTTP request through Invoke1 and shows the reply in RichTextBox1. Invoke1 reads the user name
' and password from My.Settings for Basic authentication. It blocks until the request finishes or
' times out, then returns the response body as text.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports System.Xml


Public Class frmDATIMUpload

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim DataVR As XmlDocument
        DataVR = New XmlDocument

        'creates the root element
        Dim NodeDatasetRoot As XmlNode
        ' The root holds the namespace plus the dataset, period and attribute option combo, which
        ' apply to every dataValue child placed under it.
        NodeDatasetRoot = DataVR.CreateElement("dataValueSet")

        'Add attributes to root element
        Dim NodeDatasetRootAttr As XmlAttribute
        NodeDatasetRootAttr = DataVR.CreateAttribute("xmlns")
        NodeDatasetRootAttr.Value = "http://dhis2.org/schema/dxf/2.0"
        NodeDatasetRoot.Attributes.Append(NodeDatasetRootAttr)

        NodeDatasetRootAttr = DataVR.CreateAttribute("dataSet")
        NodeDatasetRootAttr.Value = "tz1bQ3ZwUKJ"
        NodeDatasetRoot.Attributes.Append(NodeDatasetRootAttr)

        NodeDatasetRootAttr = DataVR.CreateAttribute("period")

        NodeDatasetRootAttr.Value = "2017Q4"
        NodeDatasetRoot.Attributes.Append(NodeDatasetRootAttr)

        NodeDatasetRootAttr = DataVR.CreateAttribute("attributeOptionCombo")
        NodeDatasetRootAttr.Value = "Z91Z0vTGfed"
        NodeDatasetRoot.Attributes.Append(NodeDatasetRootAttr)

        'Add Subelements and attributes 
        DataVR.AppendChild(NodeDatasetRoot)

        Dim NodeDataVR As XmlNode
        ' Each dataValue element is one reported number, identified by org unit, data element and
        ' category option combo; only one is added here.
        NodeDataVR = DataVR.CreateElement("dataValue")

        ' add attributes to the subelement
        Dim NodeAttr As XmlAttribute
        NodeAttr = DataVR.CreateAttribute("orgUnit")
        NodeAttr.Value = "cGiufw8FdqW"
        NodeDataVR.Attributes.Append(NodeAttr)

        'add attributes to the subelement
        NodeAttr = DataVR.CreateAttribute("dataElement")
        NodeAttr.Value = "dfUOSQ4dypU"
        NodeDataVR.Attributes.Append(NodeAttr)


        NodeAttr = DataVR.CreateAttribute("categoryOptionCombo")
        NodeAttr.Value = "RTYO8ycjbCt"
        NodeDataVR.Attributes.Append(NodeAttr)

        'add attributes to the subelement
        NodeAttr = DataVR.CreateAttribute("value")
        NodeAttr.Value = "298"
        NodeDataVR.Attributes.Append(NodeAttr)

        'Attach Subelement ,under root element 
        NodeDatasetRoot.AppendChild(NodeDataVR)

        ' Save overwrites any existing file at this path (the program's folder, as DATIM_Upload.xml).
        DataVR.Save(My.Application.Info.DirectoryPath & "\sasa.xml")
        ' Shows 1 as a bare notice that the save finished.
        MsgBox(1)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' A GET sends no body, so the path passed as Body is ignored, and the returned text is
        ' dropped because the reply already appears in RichTextBox1.
        Invoke1("GET", My.Settings.DatimUrl, "C:\Users\jdoe\Desktop\Data\Datim\DATIM_Upload.xml")
    End Sub
    Private Function Invoke1(Method As String, Uri As String, Body As String) As String


        Using client As New HttpClient
        client.BaseAddress = New System.Uri(Uri)

        ' Each request may run for up to 90 seconds before HttpClient cancels it.
        Dim sec As Integer = 90
        client.Timeout = New TimeSpan(0, 0, sec)
        Dim [ctype] As String

        [ctype] = "application/xml"
        Dim username As String = My.Settings.DatimUser
        Dim password As String = My.Settings.DatimPassword
        ' Basic credentials are the Base64 of user:password; ASCII encoding turns any non-ASCII
        ' character into a question mark.
        Dim authenticationBytes = System.Convert.ToBase64String(System.Text.Encoding.ASCII.GetBytes(username & ":" & password))
        client.DefaultRequestHeaders.Accept.Add(New System.Net.Http.Headers.MediaTypeWithQualityHeaderValue([ctype]))
        client.DefaultRequestHeaders.Add("Authorization", String.Format("Basic {0}", authenticationBytes))


        Dim response As HttpResponseMessage
        ' Wrapping the verb in HttpMethod and upper-casing it lets lower-case input such as post
        ' match the cases below.
        Select Case New HttpMethod(Method).ToString.ToUpper

            Case "GET", "HEAD"
                ' HEAD is sent as a GET, so the full body is still downloaded; .Result blocks the
                ' form's thread until the reply arrives or the timeout fires.
                response = client.GetAsync(Uri).Result

            Case "POST"

                Dim contentBody As HttpContent

                ' Body is sent as the literal request text, not read from a file.
                contentBody = New StringContent(Body)

                contentBody.Headers.ContentType = New MediaTypeHeaderValue([ctype])
                response = client.PostAsync(Uri, contentBody).Result

            Case "PUT"
                Dim contentPUTBody As HttpContent
                contentPUTBody = New StringContent(Body)
                contentPUTBody.Headers.ContentType = New MediaTypeHeaderValue([ctype])
                response = client.PutAsync(Uri, contentPUTBody).Result
            Case "DELETE"
                response = client.DeleteAsync(Uri).Result

            Case Else
                ' Any other verb, such as PATCH, stops here with an exception.
                Throw New NotImplementedException

        End Select

        Dim Resultstring As String = response.Content.ReadAsStringAsync().Result

        ' HttpResponseMessage.ToString gives the status line and headers but not the body, which
        ' is returned to the caller instead.
        Me.RichTextBox1.Text = response.ToString
        response.Dispose()
        Return Resultstring
        End Using

    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GenerateDATIMxml()
    End Sub
End Class
