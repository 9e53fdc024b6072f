' DATIM API and update server stand-in: a small HTTP server on 127.0.0.1 (port 8085 unless given).
' /api/dataValueSets checks Basic auth against the user and password given on the command line; POST stores the
' posted dataValueSet (XML) and answers an importSummary counted from it, GET answers the stored values
' (filtered by the period and orgUnit query parameters when given).
' /update/<path> serves the files of the update folder (version.txt and the files it names).
' Usage: Datim.exe [port] [user] [password] [update folder]
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program
    ReadOnly Dxf As XNamespace = "http://dhis2.org/schema/dxf/2.0"
    ReadOnly Keys() As String = {"dataElement", "period", "orgUnit", "categoryOptionCombo", "attributeOptionCombo"}
    ReadOnly Values As New Dictionary(Of String, XElement)
    Dim Auth, UpdateFolder As String

    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "8085")
        Auth = "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(If(args.Length > 1, args(1), "datimuser1") & ":" & If(args.Length > 2, args(2), "YOUR_PASSWORD")))
        UpdateFolder = Path.GetFullPath(If(args.Length > 3, args(3), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "update")))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("DATIM and update stand-in on port " & port & ", update folder " & UpdateFolder)
        Do
            Dim ctx = listener.GetContext()
            Try
                Dim answer = Handle(ctx.Request, ctx.Response)
                ctx.Response.ContentType = If(answer.StartsWith("<"), "application/xml", "text/plain")
                Dim bytes = Encoding.UTF8.GetBytes(answer)
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            Catch ex As Exception
                ctx.Response.StatusCode = 500
                Console.WriteLine(ex.ToString())
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Function Handle(req As HttpListenerRequest, res As HttpListenerResponse) As String
        Dim p = req.Url.AbsolutePath
        Console.WriteLine(req.HttpMethod & " " & req.Url.PathAndQuery)
        If p.StartsWith("/update/") Then
            Dim f = Path.GetFullPath(Path.Combine(UpdateFolder, Uri.UnescapeDataString(p.Substring(8))))
            If f.StartsWith(UpdateFolder & Path.DirectorySeparatorChar) AndAlso File.Exists(f) Then Return File.ReadAllText(f)
            res.StatusCode = 404
            Return "Not found"
        End If
        If p.TrimEnd("/"c) <> "/api/dataValueSets" Then
            res.StatusCode = 404
            Return "Not found"
        End If
        If req.Headers("Authorization") <> Auth Then
            res.StatusCode = 401
            res.AddHeader("WWW-Authenticate", "Basic realm=""DHIS2""")
            Return "Unauthorized"
        End If
        If req.HttpMethod = "POST" Then Return Import(XDocument.Load(req.InputStream).Root)
        Dim answer As New XElement(Dxf + "dataValueSet")
        For Each v In Values.Values
            If {"period", "orgUnit"}.All(Function(k) req.QueryString(k) Is Nothing OrElse req.QueryString(k) = CStr(v.Attribute(k))) Then answer.Add(v)
        Next
        Return answer.ToString()
    End Function

    ' A dataValue takes period, orgUnit and attributeOptionCombo from the dataValueSet when it has none of its own;
    ' one without a dataElement, period or orgUnit or with a value that is not a number is ignored.
    Function Import(doc As XElement) As String
        Dim imported = 0, updated = 0, ignored = 0
        For Each dv In doc.Elements(doc.Name.Namespace + "dataValue")
            Dim v As New XElement(Dxf + "dataValue")
            For Each k In Keys
                Dim a = If(dv.Attribute(k), doc.Attribute(k))
                If a IsNot Nothing Then v.SetAttributeValue(k, a.Value)
            Next
            Dim number As Double
            If {"dataElement", "period", "orgUnit"}.Any(Function(k) v.Attribute(k) Is Nothing) OrElse Not Double.TryParse(CStr(dv.Attribute("value")), number) Then
                ignored += 1
                Continue For
            End If
            v.SetAttributeValue("value", dv.Attribute("value").Value)
            Dim key = String.Join("|", Keys.Select(Function(k) CStr(v.Attribute(k))))
            If Values.ContainsKey(key) Then updated += 1 Else imported += 1
            Values(key) = v
        Next
        Return New XElement(Dxf + "importSummary", New XAttribute("responseType", "ImportSummary"),
            New XElement(Dxf + "status", "SUCCESS"), New XElement(Dxf + "description", "Import process completed successfully"),
            New XElement(Dxf + "importCount", New XAttribute("imported", imported), New XAttribute("updated", updated),
                         New XAttribute("ignored", ignored), New XAttribute("deleted", 0))).ToString()
    End Function
End Module
