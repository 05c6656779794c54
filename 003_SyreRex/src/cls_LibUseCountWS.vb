''' <summary>
''' Registers a product installation with a SOAP web service by posting company, product, version
''' and fingerprint, and returns the reply text. Register builds the body, sets headers through
''' SetHeader, wraps the body with BuildEnv, writes it with Send and reads the reply with
''' GetResponse, all on the one HttpWebRequest created with the instance. Headers must be set before
''' Send, and Send must run before GetResponse. An HttpWebRequest is sent only once, so each
''' instance serves a single Register call.
''' </summary>
Public Class cls_LibUseCountWS


    Private _fingerprint As String
    Private _productversion As String
    Private _productname As String
    Private _companyname As String

    ''' <summary>
    ''' Being ReadOnly, the request lasts for the instance's lifetime, while HttpRes is replaced on
    ''' each GetResponse call.
    ''' </summary>
    Private ReadOnly HttpReq As System.Net.HttpWebRequest = CType(System.Net.WebRequest.CreateDefault(New Uri("http://www.mwp-hosting.com/MWPCount/Service.asmx")), System.Net.HttpWebRequest)
    Private HttpRes As System.Net.HttpWebResponse


    Sub New()
        HttpReq.ContentType = "text/xml"
    End Sub

    Public Sub SetHeader(ByVal name As String, ByVal value As String)

        Dim head As String
        head = name
        ' Two names map to request properties rather than Headers: the value given for
        ' "Content-Length" becomes Method and the one for "Accept-Encoding" becomes Accept; any
        ' other name is added as a custom header.
        Select Case head
            Case "Content-Length"
                HttpReq.Method = value
            Case "Accept-Encoding"
                HttpReq.Accept = value
            Case Else
                HttpReq.Headers.Add(name, value)
        End Select

    End Sub

    Public Function BuildEnv(ByVal body As String) As String
        Dim msgEnvelope As String
        msgEnvelope = "<?xml version=""1.0"" encoding=""utf-8""? >" & body & "</soap:Envelope>"
        Return msgEnvelope
    End Function

    Public Sub Send(ByVal message As String)
        Dim sw As System.IO.StreamWriter

        Try
            ' Any exception while opening or writing the request stream is caught and dropped, so
            ' Send never reports failure to its caller.
            sw = New System.IO.StreamWriter(HttpReq.GetRequestStream, System.Text.Encoding.UTF8)
            sw.Write(message)
            sw.Close()
        Catch
        End Try
        sw = Nothing
    End Sub


    Public Function GetResponse() As String
        Dim xmlstring As System.Xml.XmlDocument = New System.Xml.XmlDocument
        Dim outxml As String
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the reply.
        xmlstring.XmlResolver = Nothing


        Try
            HttpRes = CType(HttpReq.GetResponse(), System.Net.HttpWebResponse)
            xmlstring.Load(HttpRes.GetResponseStream)
            ' On success this returns the inner XML of the root's first child, which for a reply
            ' without a SOAP Header is the Body's content.
            outxml = xmlstring.DocumentElement.FirstChild.InnerXml.ToString
            xmlstring = Nothing
            Return outxml
        Catch e As System.Net.WebException
            ' An HTTP error status still carries a reply body; the whole document is returned
            ' here, a different shape from the success path.
            HttpRes = CType(e.Response, System.Net.HttpWebResponse)
            xmlstring.Load(HttpRes.GetResponseStream)
            outxml = xmlstring.OuterXml.ToString
            xmlstring = Nothing
            Return outxml
        End Try

    End Function


    Public Property PCompanyName() As String
        Get
            Return _companyname
        End Get
        Set(ByVal Value As String)
            _companyname = Value
        End Set
    End Property

    Public Property PProductName() As String
        Get
            Return _productname
        End Get
        Set(ByVal Value As String)
            _productname = Value
        End Set
    End Property

    Public Property PVersion() As String
        Get
            Return _productversion
        End Get
        Set(ByVal Value As String)
            _productversion = Value
        End Set
    End Property

    Public Property PFingerPrint() As String
        Get
            Return _fingerprint
        End Get
        Set(ByVal Value As String)
            _fingerprint = Value
        End Set
    End Property

    Public Function IsConnectionAvailable() As Boolean
        Dim objResponse As System.Net.WebResponse
        Dim objUri As Uri

        objUri = New Uri("http://www.mwp-hosting.com")

        Dim objWebReq As System.Net.WebRequest
        objWebReq = System.Net.WebRequest.Create(objUri)
        Try
            ' Any failure to reach the host returns False; objResponse stays Nothing when
            ' GetResponse throws, hence the check before Close.
            objResponse = objWebReq.GetResponse
            objResponse.Close()
            objWebReq = Nothing
            Return True
        Catch
            If objResponse IsNot Nothing Then objResponse.Close()
            objWebReq = Nothing
            Return False
        End Try

    End Function

    Public Function Register() As String

        Dim xml1 As System.Xml.XmlDocument
        Dim escapedMessage As String
        Dim response As String
        Dim outxml As String
        ' Field values come from PCompanyName, PProductName, PVersion and PFingerPrint, so those
        ' must be set before Register runs; element names and namespace must match what the
        ' service expects.
        Dim body As String = "" & "<soap:Body>" & "<KundeReg xmlns=""http://www.mwp-hosting.com"">" & "<KundeName>" & _companyname & "</KundeName>" & "<Produkt>" & _productname & "</Produkt>" & "<Version>" & _productversion & "</Version>" & "<MashineID>" & _fingerprint _
            & "</MashineID>" & "</KundeReg>" & "</soap:Body>"

        SetHeader("Content-Length", "text/xml; charset=utf-8")
        SetHeader("Accept-Encoding", "gzip, deflate")
        SetHeader("SOAPAction", "http://www.mwp-hosting.com/KundeReg")
        escapedMessage = BuildEnv(body)
        Send(escapedMessage)
        outxml = GetResponse()


        xml1 = New System.Xml.XmlDocument
        xml1.XmlResolver = Nothing
        xml1.LoadXml(outxml)
        ' Reads the text of the first child of the fragment's first top-level node from
        ' GetResponse.
        response = xml1.FirstChild.FirstChild.InnerText
        Return response

    End Function
End Class
