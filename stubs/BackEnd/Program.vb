' Stand-in for the betting network's central back end, which cannot be had here: the wsSOLVARA
' and BELSAVIK SOAP services TermOrgs calls and the report server it downloads PDFs from. It
' answers on http://127.0.0.1:8731/ (or the port given as first argument), computes every reply
' from data.xml, keeps what calls write in memory, and serves the PDFs it writes at
' /Cmy/<cmy>/<file>.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization
Imports TermOrgs.wsSOLVARA
Imports <xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">

Module Program
    Public Db As XDocument
    Public ReadOnly PdfRoot As String = Path.Combine(Path.GetTempPath(), "TermOrgsBackEnd")
    ReadOnly Serializers As New Dictionary(Of String, XmlSerializer)
    ReadOnly Services As New Dictionary(Of String, (Proxy As Type, Impl As Type))(StringComparer.OrdinalIgnoreCase) From {
        {"/wsSOLVARA/Service1.asmx", (GetType(TermOrgs.wsSOLVARA.Service1), GetType(Solvara))},
        {"/BELSAVIK/Service1.asmx", (GetType(TermOrgs.BELSAVIK.Service1), GetType(Belsavik))}}

    Sub Main(args As String())
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Db = XDocument.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.xml"))
        Dim prefix = $"http://127.0.0.1:{If(args.Length > 0, args(0), "8731")}/"
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine($"listening on {prefix} (report PDFs in {PdfRoot})")
        Do
            Dim c = listener.GetContext()
            Try
                Handle(c)
            Catch ex As Exception
                Send(c, 500, "text/plain", Encoding.UTF8.GetBytes(ex.Message))
            End Try
        Loop
    End Sub

    Sub Handle(c As HttpListenerContext)
        Dim p = c.Request.Url.AbsolutePath, parts = p.Split("/"c)
        Dim svc As (Proxy As Type, Impl As Type) = Nothing
        If c.Request.HttpMethod = "GET" AndAlso parts.Length = 4 AndAlso parts(1).ToUpper = "CMY" Then
            Dim f = Path.Combine(PdfRoot, "Cmy", Path.GetFileName(parts(2)), Path.GetFileName(parts(3)))
            If File.Exists(f) Then Send(c, 200, "application/pdf", File.ReadAllBytes(f)) Else Send(c, 404, "text/plain", Encoding.UTF8.GetBytes("no such report"))
        ElseIf c.Request.HttpMethod = "POST" AndAlso Services.TryGetValue(p, svc) Then
            Soap(c, svc.Proxy, svc.Impl)
        Else
            Send(c, 404, "text/plain", Encoding.UTF8.GetBytes("not found"))
        End If
    End Sub

    ''' <summary>
    ''' Calls the stand-in function named by the SOAPAction with the request's parameters, read
    ''' by the proxy method's own signature, and answers in the wrapped literal form, in the
    ''' namespace that method is declared with.
    ''' </summary>
    Sub Soap(c As HttpListenerContext, proxy As Type, impl As Type)
        ' Only the SOAP 1.1 SOAPAction header picks the method here, so a SOAP 1.2 request, which
        ' an ASP.NET .asmx service also accepts, ends in a soap:Client fault in this stub.
        Dim action = If(c.Request.Headers("SOAPAction"), "").Trim(""""c)
        Dim name = action.Substring(action.LastIndexOf("/"c) + 1)
        Dim pm = If(name = "", Nothing, proxy.GetMethod(name))
        Dim im = If(name = "", Nothing, impl.GetMethod(name, BindingFlags.Public Or BindingFlags.Static))
        Dim sd = pm?.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
        If im Is Nothing OrElse sd Is Nothing OrElse sd.Action <> action Then
            Fault(c, "soap:Client", $"Server did not recognize the value of HTTP Header SOAPAction: {action}.")
            Return
        End If
        Dim req = XDocument.Load(c.Request.InputStream).Root.<soap:Body>.Elements().First()
        Dim args = pm.GetParameters().Select(Function(p) Arg(req.Elements().FirstOrDefault(Function(e) e.Name.LocalName = p.Name), p.ParameterType)).ToArray()
        Dim result As Object
        Try
            result = im.Invoke(Nothing, args)
        Catch ex As TargetInvocationException
            ' The faultstring is the bare message of the exception in this stub, whereas ASP.NET
            ' puts its own "Server was unable to process request." text ahead of it.
            Fault(c, "soap:Server", ex.InnerException.Message)
            Return
        End Try
        Dim ns = sd.ResponseNamespace
        Dim reply As New XElement(XName.Get(name & "Response", ns))
        If result IsNot Nothing Then reply.Add(Serialize(result, pm.ReturnType, XName.Get(name & "Result", ns)))
        Send(c, 200, "text/xml; charset=utf-8", Bytes(<soap:Envelope><soap:Body><%= reply %></soap:Body></soap:Envelope>))
    End Sub

    Function Arg(e As XElement, t As Type) As Object
        If e Is Nothing OrElse e.Attribute(XName.Get("nil", "http://www.w3.org/2001/XMLSchema-instance"))?.Value = "true" Then
            Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
        End If
        If t Is GetType(Boolean) Then Return XmlConvert.ToBoolean(e.Value)
        Return Convert.ChangeType(e.Value, t)
    End Function

    Function Serialize(o As Object, t As Type, root As XName) As XElement
        Dim s As XmlSerializer = Nothing
        If Not Serializers.TryGetValue(t.FullName & root.ToString(), s) Then
            s = New XmlSerializer(t, New XmlRootAttribute(root.LocalName) With {.Namespace = root.NamespaceName})
            Serializers(t.FullName & root.ToString()) = s
        End If
        Dim x As New XDocument
        Using w = x.CreateWriter()
            s.Serialize(w, o)
        End Using
        Return x.Root
    End Function

    Sub Fault(c As HttpListenerContext, code As String, text As String)
        Send(c, 500, "text/xml; charset=utf-8", Bytes(
            <soap:Envelope><soap:Body><soap:Fault><faultcode><%= code %></faultcode><faultstring><%= text %></faultstring><detail/></soap:Fault></soap:Body></soap:Envelope>))
    End Sub

    Function Bytes(x As XElement) As Byte()
        Return Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & x.ToString(SaveOptions.DisableFormatting))
    End Function

    Sub Send(c As HttpListenerContext, status As Integer, type As String, data As Byte())
        c.Response.StatusCode = status
        c.Response.ContentType = type
        c.Response.ContentLength64 = data.Length
        c.Response.OutputStream.Write(data, 0, data.Length)
        c.Response.Close()
    End Sub

    ' ---- the data, shared by both services ----

    ''' <summary>Sets each property of o named like an attribute of the elements, in order.</summary>
    Function Fill(Of R)(o As R, ParamArray xs() As XElement) As R
        For Each a In xs.Where(Function(x) x IsNot Nothing).SelectMany(Function(x) x.Attributes())
            Dim p = GetType(R).GetProperty(a.Name.LocalName)
            If p Is Nothing OrElse Not p.CanWrite OrElse p.PropertyType.IsArray OrElse (a.Value = "" AndAlso p.PropertyType IsNot GetType(String)) Then Continue For
            p.SetValue(o, Convert.ChangeType(a.Value, p.PropertyType))
        Next
        Return o
    End Function

    Function ProgramDate() As String
        Return Db.Root.@dat
    End Function

    Function Org(name As String) As XElement
        Return Db.Root.<org>.FirstOrDefault(Function(o) o.@org = name)
    End Function

    Function Ven(lid As Object) As XElement
        Return Db.Root.<org>.<grp>.<ven>.FirstOrDefault(Function(v) v.@lid = CStr(lid))
    End Function

    ''' <summary>Whether venue v is among those that lid (0 = all), org and grp ("" = all) pick.</summary>
    Function Covers(v As XElement, lid As Long, org As String, grp As String) As Boolean
        Return v IsNot Nothing AndAlso (lid = 0 OrElse v.@lid = CStr(lid)) AndAlso
            (String.IsNullOrEmpty(org) OrElse v.Parent.Parent.@org = org) AndAlso (String.IsNullOrEmpty(grp) OrElse v.Parent.@grp = grp)
    End Function

    Function Vens(lid As Long, org As String, grp As String) As IEnumerable(Of XElement)
        Return Db.Root.<org>.<grp>.<ven>.Where(Function(v) Covers(v, lid, org, grp))
    End Function

    ''' <summary>The rows of one kind (trx, bet, voucher) sold at the venues picked.</summary>
    Function Rows(kind As String, lid As Long, org As String, grp As String) As IEnumerable(Of XElement)
        Return Db.Root.Elements(kind).Where(Function(x) Covers(Ven(x.@lid), lid, org, grp))
    End Function

    Function InRange(d As String, sdt As String, edt As String) As Boolean
        If String.IsNullOrEmpty(d) Then Return False
        d = Left(d, 10)
        Return (String.IsNullOrEmpty(sdt) OrElse d >= Left(sdt, 10)) AndAlso (String.IsNullOrEmpty(edt) OrElse d <= Left(edt, 10))
    End Function

    Function TrxInfo(x As XElement) As transactioninfo
        Dim v = Ven(x.@lid), k = Track(x.@tid)
        Return Fill(New transactioninfo With {.cmy = Db.Root.@cmy, .org = v.Parent.Parent.@org, .grp = v.Parent.@grp, .ven = v.@ven, .cid = CLng(v.@cid),
                    .exr = CSng(v.Parent.Parent.@exr), .trk = k?.@trk, .spt = k?.@spt}, x)
    End Function

    ''' <summary>The tickets sold at the venues picked on a date in the range; with cash, also those settled or paid in it.</summary>
    Function Trans(lid As Long, org As String, grp As String, sdt As String, edt As String, Optional cash As Boolean = False) As List(Of transactioninfo)
        Return Rows("trx", lid, org, grp).Select(AddressOf TrxInfo).Where(Function(t) InRange(t.dat, sdt, edt) OrElse (cash AndAlso InRange(t.cdt, sdt, edt))).ToList()
    End Function

    Function Track(tid As String) As XElement
        Return Db.Root.<track>.FirstOrDefault(Function(k) k.@tid = tid)
    End Function

    Function Race(tid As String, rac As Integer) As XElement
        Return Db.Root.<track>.Where(Function(k) k.@tid = tid).<race>.FirstOrDefault(Function(r) r.@rac = CStr(rac))
    End Function

    Function Official(r As XElement) As Boolean
        Return r IsNot Nothing AndAlso r.@rof = "1"
    End Function

    Function HasResult(r As XElement) As Boolean
        Return r IsNot Nothing AndAlso r.<res>.Any()
    End Function

    Function Tpl(tps As String) As String
        Return Db.Root.<pool>.Where(Function(p) p.@tps = tps).@tpl
    End Function
End Module
