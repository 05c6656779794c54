Imports System.Xml

''' <summary>
''' Class used to handle the licensing web requests
''' </summary>
''' <remarks></remarks>
Friend NotInheritable Class HttpRequestClient

    ''' <summary>
    ''' Llave de registro de la Key
    ''' </summary>
    ''' <remarks></remarks>
    Private liveKey As String

    ''' <summary>
    ''' Cadena de registro de la licencia
    ''' </summary>
    ''' <remarks></remarks>
    Private liveKeyLicense As String

    ''' <summary>
    ''' Pregunta de recuperación
    ''' </summary>
    ''' <remarks></remarks>
    Private liveKeyName As String

    ''' <summary>
    ''' Valor guardado con SetToken
    ''' </summary>
    ''' <remarks></remarks>
    Private liveToken As String

    ''' <summary>
    ''' Request (Peticion) Web a realizar
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly Request As Net.HttpWebRequest

    ''' <summary>
    ''' Response (respuesta) Web devuelta por el host
    ''' </summary>
    ''' <remarks></remarks>
    Private Response As Net.HttpWebResponse

    ''' <summary>
    ''' Constructor por defecto. Inicia el objeto Request con los parámetros por defecto: sin 
    ''' cabeceras y content type text/xml.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub New()

        Request = CType(Net.WebRequest.CreateDefault(New Uri("http://www.licencias.example/panel/xml.aspx")), System.Net.HttpWebRequest)
        Request.ContentType = "text/xml"

    End Sub

    ''' <summary>
    ''' Establecer una cabecera en la petition Web
    ''' </summary>
    ''' <param name="nombreCabecera">Nombre de la cabecera a establecer</param>
    ''' <param name="valorCabecera">Valor de la cabecera a establecer</param>
    ''' <remarks></remarks>
    Friend Sub SetHeader(ByVal nombreCabecera As String, ByVal valorCabecera As String)
        Select Case nombreCabecera
            Case "method"
                Request.Method = valorCabecera
            Case "accept"
                Request.Accept = valorCabecera
            Case Else
                Request.Headers.Add(nombreCabecera, valorCabecera)
        End Select

    End Sub

    ''' <summary>
    ''' Devuelve la cabecera de la Query Web Crafteada
    ''' </summary>
    ''' <param name="objetoCabecera">Objeto a filtrar en la cabecera</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function BuildRequestUrl(ByVal objetoCabecera As String) As String

        Dim Cabecera As String = "?" & objetoCabecera & "=[\w.\-\%]+"
        Return Cabecera

    End Function

    ''' <summary>
    ''' Rellena con el cuerpo del mensaje la petición Web a enviar
    ''' </summary>
    ''' <param name="cuerpo">Cuerpo del mensaje (Body)</param>
    ''' <remarks></remarks>
    Friend Sub WriteRequestBody(ByVal cuerpo As String)
        Dim escritor As IO.StreamWriter

        Try
            ' Para el XML/UTF-8
            escritor = New IO.StreamWriter(Request.GetRequestStream, System.Text.Encoding.UTF8)
            escritor.Write(cuerpo)
            escritor.Close()

        Catch

        End Try

        escritor = Nothing

    End Sub

    ''' <summary>
    ''' Lee el body de la respuesta del servidor Web 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function ReadResponseXml() As String

        Dim str_ As String
        Dim doc_xml As New XmlDocument
        doc_xml.XmlResolver = Nothing

        Try

            Response = CType(Request.GetResponse, System.Net.HttpWebResponse)
            doc_xml.Load(Response.GetResponseStream())
            str_ = doc_xml.DocumentElement.FirstChild.InnerXml.ToString()
            doc_xml = Nothing

        Catch ex As Net.WebException

            Response = CType(ex.Response, System.Net.HttpWebResponse)
            doc_xml.Load(Response.GetResponseStream())
            str_ = doc_xml.OuterXml.ToString()
            doc_xml = Nothing

        End Try

        Return str_
    End Function

    ''' <summary>
    ''' Devuelve el valor guardado
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetToken() As String

        Return Me.liveToken

    End Function

    ''' <summary>
    ''' Guarda el valor indicado
    ''' </summary>
    ''' <param name="nombre_empresa">El valor a guardar</param>
    ''' <remarks></remarks>
    Friend Sub SetToken(ByVal nombre_empresa As String)
        Me.liveToken = nombre_empresa
    End Sub

    ''' <summary>
    ''' Comprueba las cadenas de validación licencia y llave
    ''' </summary>
    ''' <param name="licencia">Cadena de validación de licencia</param>
    ''' <param name="pass">Cadena de validación de llave</param>
    ''' <param name="pregunta">Pregunta de recuperación</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function ValidateAndStore(ByVal licencia As String, ByVal pass As String, ByVal pregunta As String) As Boolean

        'Validación del formato de licencia 
        If String.IsNullOrEmpty(licencia) Then
            System.Windows.Forms.MessageBox.Show("No se puede validar la licencia. Ponte en contacto con Contoso")
            Return False
        End If

        'Comprobación de longitud 
        If Microsoft.VisualBasic.Len(licencia) < 20 Then
            System.Windows.Forms.MessageBox.Show("No se puede validar la licencia por longitud de campo. Ponte en contacto con Contoso")
            Return False
        End If
        Me.liveKeyLicense = licencia
        Dim ok As Boolean = True

        'Si no tenemos key de cliente
        If String.IsNullOrEmpty(pass) Then
            System.Windows.Forms.MessageBox.Show("No se puede validar la licencia. La llave no es compatible. Ponte en contacto con Contoso")
            Return False
        End If
        Me.liveKey = pass
        ok = True

        'Comprobamos si existe una clave de recuperación de password
        If String.IsNullOrEmpty(pregunta) Then
            Me.liveKeyName = String.Empty
        Else
            Me.liveKeyName = pregunta

        End If

        Return ok
    End Function

    ''' <summary>
    ''' Recoge información y fuerza los ingresos remotos a atender a licencias 
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function ExecuteRequest() As String

        'Guardamos en el log de errores
        Dim logging As New ErrorLogger

        Try
            Dim doc_xml As XmlDocument
            Dim objeto_error As System.Exception

            Try

                'Fijamos las cabeceras http que vamos a utilizar
                'Especificamos el metodo GET y si queremos una respuesta en texto XML
                Me.SetHeader("method", "GET")
                Me.SetHeader("accept", "text/html")
                Me.SetHeader(StringTable.GetString(-1133689654), StringTable.GetString(-1133689639))

                'Montamos la consulta con los datos de la licencia
                Dim consulta As String = StringTable.GetString(-1133689537) & liveKey & StringTable.GetString(-1133689482) & liveKeyLicense & StringTable.GetString(-1133689513) & liveKeyName & StringTable.GetString(-1133689421)
                Dim str_file As String
                Dim query As String = BuildRequestUrl(consulta)
                Me.WriteRequestBody(query)

                'Recogemos el body de la respuesta
                str_file = ReadResponseXml()

                'Inicializamos el documento XML
                doc_xml = New XmlDocument
                doc_xml.XmlResolver = Nothing
                'Cargamos la cadena en el XML
                doc_xml.LoadXml(str_file)

                Return doc_xml.FirstChild.FirstChild.InnerText

            Catch ex As Exception

                Dim str_empty_ As String = "NON READ"

                objeto_error = ex
                logging.WriteLog("En send_password", objeto_error.Message, objeto_error.ToString, True, StringTable.GetString(-1133687688), "Parámetro del valor de la licencia: " + "****" + " Clave: " + liveKeyLicense)
                Return str_empty_

            End Try

        Finally

            logging = Nothing

        End Try

    End Function

    ''' <summary>
    ''' Recoge información y fuerza los ingresos remotos a atender a licencias 
    ''' </summary>
    ''' <param name="campo">Valor a consultar</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function QueryValue(ByVal campo As String) As String

        'Fijamos las cabeceras http que vamos a utilizar
        'Especificamos el metodo GET y si queremos una respuesta en texto XML
        Me.SetHeader("method", "GET")
        Me.SetHeader("accept", "text/html")
        Me.SetHeader(StringTable.GetString(-1133689654), StringTable.GetString(-1133689309))

        Dim doc_xml As XmlDocument
        Dim valor As String
        Dim consulta As String = StringTable.GetString(-1133689338) & campo & StringTable.GetString(-1133689217)
        Dim str_file As String
        Dim query As String = BuildRequestUrl(consulta)
        Me.WriteRequestBody(query)

        'Recogemos el body de la respuesta
        str_file = ReadResponseXml()

        doc_xml = New XmlDocument
        doc_xml.XmlResolver = Nothing
        doc_xml.LoadXml(str_file)
        valor = doc_xml.FirstChild.FirstChild.InnerText

        Return valor
    End Function

End Class
