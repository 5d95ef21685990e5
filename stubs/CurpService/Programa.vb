' Stand-in for the CURP validation web service (SOAP 1.1, urn:ValidateMexico): answers Curp and ConsultaSaldo on 127.0.0.1, computing each answer from the CURP received and a small file of registered CURPs.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml
Imports System.Xml.Linq

''' <summary>
''' Start: CurpService [port] (default 8085). The registered CURPs are read on each request from
''' the file named by CURP_REGISTRO (default: curps.txt beside the program), one a line:
''' CURP|Paterno|Materno|Nombre|CveMunicipioReg|RFC|NSS. CURP_SALDO is the starting balance
''' (default 1000); each Curp request answered costs 1 and ConsultaSaldo reports what is left.
''' The answer's parts take the namespace of the request's part, so the client reads them back
''' whether it sent SOAP-encoded (unqualified) or qualified elements.
''' </summary>
Module Programa
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    Private ReadOnly Xsd As XNamespace = "http://www.w3.org/2001/XMLSchema"
    Private ReadOnly Tns As XNamespace = "urn:ValidateMexico"
    Private ReadOnly Estados As String() = ("AS BC BS CC CL CM CS CH DF DG GT GR HG JC MC MN MS NT NL OC PL QT QR SP SL SR TC TS TL VZ YN ZS").Split(" "c)
    Private Const Digitos = "0123456789ABCDEFGHIJKLMNÑOPQRSTUVWXYZ"
    Private atendidas As Integer

    Sub Main(args As String())
        Dim puerto = If(args.Length > 0, Integer.Parse(args(0)), 8085)
        Dim escucha As New HttpListener()
        escucha.Prefixes.Add("http://127.0.0.1:" & puerto & "/")
        escucha.Start()
        Console.WriteLine("Servicio CURP en http://127.0.0.1:" & puerto & "/")
        Do
            Atiende(escucha.GetContext())
        Loop
    End Sub

    Private Sub Atiende(ctx As HttpListenerContext)
        Dim respuesta As XElement, estado = 200
        Try
            Dim cuerpo = XDocument.Load(ctx.Request.InputStream).Root.Element(Soap + "Body")
            Dim operacion = cuerpo.Elements().First()
            Dim datos = cuerpo.Descendants().Where(Function(e) Not e.HasElements).GroupBy(Function(e) e.Name.LocalName).
                        ToDictionary(Function(g) g.Key, Function(g) g.First().Value)
            Dim parte = operacion.Elements().FirstOrDefault()
            Dim ns = If(parte Is Nothing, XNamespace.None, parte.Name.Namespace)
            Dim dato = Function(n As String) If(datos.ContainsKey(n), datos(n).Trim(), "")
            Select Case operacion.Name.LocalName
                Case "Curp"
                    respuesta = Mensaje("CurpResponse", ns, "CurpRes", Curp(ns, dato("user"), dato("password"), dato("Curp").ToUpperInvariant()))
                Case "ConsultaSaldo"
                    respuesta = Mensaje("ConsultaSaldoResponse", ns, "ConsultaSaldoRes", Saldo(ns, dato("user"), dato("password")))
                Case Else
                    Throw New InvalidOperationException("Operación no admitida: " & operacion.Name.LocalName)
            End Select
        Catch ex As Exception
            estado = 500
            respuesta = New XElement(Soap + "Fault", New XElement("faultcode", "SOAP-ENV:Server"), New XElement("faultstring", ex.Message))
        End Try
        Dim sobre = New XElement(Soap + "Envelope",
                                 New XAttribute(XNamespace.Xmlns + "SOAP-ENV", Soap), New XAttribute(XNamespace.Xmlns + "xsd", Xsd),
                                 New XAttribute(XNamespace.Xmlns + "xsi", Xsi), New XAttribute(XNamespace.Xmlns + "tns", Tns),
                                 New XElement(Soap + "Body", respuesta))
        Using m As New MemoryStream()
            Using w = XmlWriter.Create(m, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                sobre.WriteTo(w)
            End Using
            ctx.Response.StatusCode = estado
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.ContentLength64 = m.Length
            ctx.Response.OutputStream.Write(m.ToArray(), 0, CInt(m.Length))
        End Using
        ctx.Response.Close()
    End Sub

    Private Function Mensaje(nombre As String, ns As XNamespace, tipo As String, campos As XElement()) As XElement
        Return New XElement(Tns + nombre, New XAttribute(Soap + "encodingStyle", "http://schemas.xmlsoap.org/soap/encoding/"),
                            Estructura(ns + "return", tipo, campos))
    End Function

    Private Function Estructura(nombre As XName, tipo As String, campos As XElement()) As XElement
        Return New XElement(nombre, New XAttribute(Xsi + "type", "tns:" & tipo), campos)
    End Function

    Private Function Texto(ns As XNamespace, nombre As String, valor As String, Optional tipo As String = "string") As XElement
        Return New XElement(ns + nombre, New XAttribute(Xsi + "type", "xsd:" & tipo), valor)
    End Function

    ''' <summary>Nothing when the CURP is well formed (pattern, real date, check digit), else why not.</summary>
    Private Function Revisa(curp As String) As String
        If Not Regex.IsMatch(curp, "^[A-Z][AEIOUX][A-Z]{2}\d{6}[HM](" & String.Join("|", Estados) & "|NE)[B-DF-HJ-NP-TV-Z]{3}[A-Z\d]\d$") OrElse Nacimiento(curp) = Date.MinValue Then
            Return "La CURP no tiene una estructura válida"
        End If
        Dim suma = Enumerable.Range(0, 17).Sum(Function(i) Digitos.IndexOf(curp(i)) * (18 - i))
        If (10 - suma Mod 10) Mod 10 <> AscW(curp(17)) - AscW("0"c) Then Return "El dígito verificador de la CURP no corresponde"
        Return Nothing
    End Function

    ''' <summary>Positions 5-10 are yymmdd; a digit at position 17 means 1900s, a letter 2000s.</summary>
    Private Function Nacimiento(curp As String) As Date
        Dim fecha As Date
        Dim siglo = If(Char.IsDigit(curp(16)), "19", "20")
        Return If(Date.TryParseExact(siglo & curp.Substring(4, 6), "yyyyMMdd", CultureInfo.InvariantCulture, DateTimeStyles.None, fecha), fecha, Date.MinValue)
    End Function

    Private Function Registro(curp As String) As String()
        Dim archivo = Environment.GetEnvironmentVariable("CURP_REGISTRO")
        If String.IsNullOrEmpty(archivo) Then archivo = Path.Combine(AppContext.BaseDirectory, "curps.txt")
        If Not File.Exists(archivo) Then Return Nothing
        Return File.ReadLines(archivo).Where(Function(l) Not l.TrimStart().StartsWith("#")).
               Select(Function(l) (l & "||||||").Split("|"c).Select(Function(p) p.Trim()).ToArray()).
               FirstOrDefault(Function(p) p(0).ToUpperInvariant() = curp)
    End Function

    Private Function SaldoInicial() As Integer
        Dim s = Environment.GetEnvironmentVariable("CURP_SALDO")
        Return If(String.IsNullOrEmpty(s), 1000, Integer.Parse(s))
    End Function

    Private Function Curp(ns As XNamespace, usuario As String, clave As String, valor As String) As XElement()
        Dim campos = {"Response", "Curp", "Nss", "Empresas", "Rfc", "Sncf", "Subcontratacion", "Comprobado", "Paterno", "Materno", "Nombre", "Sexo",
                      "FechaNacimiento", "Nacionalidad", "DocProbatorio", "AnioReg", "Foja", "Tomo", "Libro", "NumActa", "NumEntidadReg", "CRIP",
                      "CveMunicipioReg", "NumRegExtranjeros", "FolioCarta", "CveEntidadEmisora", "StatusCurp"}.ToList()
        Dim r = campos.Select(Function(c) "").ToArray()
        Dim asigna = Sub(nombre As String, v As String) r(campos.IndexOf(nombre)) = v
        asigna("Curp", valor) : asigna("Comprobado", "0")
        ' This stub accepts any non-empty user and password, while the service checks them against
        ' its accounts, so wrong credentials still get a normal answer here.
        Dim falta = If(usuario = "" OrElse clave = "", "Usuario o contraseña incorrectos", Nothing)
        If falta Is Nothing AndAlso atendidas >= SaldoInicial() Then falta = "Saldo insuficiente"
        If falta Is Nothing Then
            atendidas += 1
            falta = Revisa(valor)
        End If
        ' Whether a CURP is found depends only on the local file, not on the registry the service
        ' consults.
        Dim p = If(falta Is Nothing, Registro(valor), Nothing)
        If falta Is Nothing AndAlso p Is Nothing Then falta = "La CURP no se encuentra en la base de datos"
        If falta IsNot Nothing Then
            asigna("Response", falta)
        Else
            Dim nacido = Nacimiento(valor)
            Dim entidad = Array.IndexOf(Estados, valor.Substring(11, 2)) + 1
            asigna("Response", "correct")
            asigna("Paterno", p(1)) : asigna("Materno", p(2)) : asigna("Nombre", p(3))
            asigna("Sexo", valor.Substring(10, 1))
            asigna("FechaNacimiento", nacido.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
            asigna("AnioReg", nacido.Year.ToString(CultureInfo.InvariantCulture))
            asigna("Nacionalidad", If(entidad = 0, "", "MEX"))
            asigna("DocProbatorio", "1")
            asigna("NumEntidadReg", If(entidad = 0, "", entidad.ToString("00")))
            asigna("CveEntidadEmisora", If(entidad = 0, "", entidad.ToString("00")))
            asigna("CveMunicipioReg", p(4))
            ' With no RFC in the file, this stub builds one from the first ten CURP characters and
            ' marks it Comprobado 0, rather than looking it up.
            asigna("Rfc", If(p(5) = "", valor.Substring(0, 10), p(5)))
            asigna("Comprobado", If(p(5) = "", "0", "1"))
            asigna("Nss", p(6))
            ' DocProbatorio, StatusCurp and Nacionalidad are fixed here, whatever the person's
            ' record; the service reports them from the registry.
            asigna("StatusCurp", "AN")
        End If
        Dim t = Function(nombre As String) Texto(ns, nombre, r(campos.IndexOf(nombre)))
        Return {t("Response"), t("Curp"),
                Estructura(ns + "DatosSeguroSocial", "ArregloDatosSeguroSocial", {t("Nss"), t("Empresas")}),
                Estructura(ns + "DatosFiscales", "ArregloDatosFiscales", {t("Rfc"), t("Sncf"), t("Subcontratacion"), Texto(ns, "Comprobado", r(7), "integer")})}.
               Concat(campos.Skip(8).Select(Function(c) t(c))).ToArray()
    End Function

    Private Function Saldo(ns As XNamespace, usuario As String, clave As String) As XElement()
        Dim correcto = usuario <> "" AndAlso clave <> ""
        Return {Texto(ns, "Response", If(correcto, "correct", "Usuario o contraseña incorrectos")),
                Texto(ns, "SaldoDispoible", If(correcto, (SaldoInicial() - atendidas).ToString(CultureInfo.InvariantCulture), "")),
                Texto(ns, "CostoPeticion", If(correcto, "1", ""))}
    End Function
End Module
