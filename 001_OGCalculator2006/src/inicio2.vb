Imports System.IO

Public Class inicio2

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Dim contador As Integer = 0
    Dim contador2 As Integer = 0
    Dim secreto As Integer = 0
    Dim tipo As Integer = 0
    Dim pass As String
    Dim codigo_secreto As String = "000000000"
    Dim direccion As String = "http://www.calcserver.example/conexion/"
    Dim version_actual As Integer = 4
    'MAIN *******************************************************************************************
    Public Shared Sub Main()
        Application.Run(New inicio2)
    End Sub
    'Método que se ejecuta al pulsar sobre BUTTON1 (Acceder)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If user.Text = "" Then
            fallo.Text = "Falta el nombre de usuario"
        Else
            If password.Text = "" Then
                fallo.Text = "Falta la contraseña"
            Else
                acceder()
            End If
        End If
    End Sub
    Public Sub acceder()
        fallo.Text = ""
        Try
            guardar_user()
        Catch ex As Exception
            MsgBox("Error al guardar los datos", MsgBoxStyle.Critical, "Atención")
            End
        End Try
        If tipo = 1 Then
            Try
                cargar_user()
            Catch ex As Exception
                fallo.Text = "Usuario No Existente"
                Exit Sub
            End Try
            If pass = password.Text Then
                cargar_sesion()
            Else
                fallo.Text = "Contraseña errónea"
            End If
        Else
            If tipo = 2 Then
                nueva_sesion()
            End If
        End If
    End Sub
    'Método para guardar el nombre del usuario que se encuentra actualemnte logeado
    Public Sub guardar_user()
        FileOpen(1, "actual.ogc", OpenMode.Output)
        Print(1, user.Text)
        FileClose()
    End Sub
    'Método para conectar con el servidor, éste siempre está dispuesto a recibir peticiones 
    ' si NO responde, significa que el propio servidor está caído !!
    Public Sub conectar()
        Dim req As System.Net.WebRequest
        Dim resp As System.Net.WebResponse
        Dim lector As StreamReader
        Dim texto As String
        req = System.Net.HttpWebRequest.Create(direccion + "conectar.html")
        resp = req.GetResponse
        lector = New StreamReader(resp.GetResponseStream)
        texto = lector.ReadLine
        lector.Close()
        'conecta con el servidor y da permiso a la aplicación para cargar ya toda la
        'información!!
    End Sub
    'Método para comprobar si el servidor ofrece una versión más nueva que la actual
    Public Sub actualizar()
        Dim req As System.Net.WebRequest
        Dim resp As System.Net.WebResponse
        Dim lector As StreamReader
        Dim texto As String
        Dim leido As String
        Dim version As Integer
        req = System.Net.HttpWebRequest.Create(direccion + "ogcversion.html")
        resp = req.GetResponse
        lector = New StreamReader(resp.GetResponseStream)
        texto = lector.ReadLine
        'cargar la información !!
        While IsNothing(texto) = False
            leido = leido + texto + vbCrLf
            texto = lector.ReadLine
        End While
        lector.Close()
        version = leido
        'version ok
        'determinar si hay una nueva versión !!
        If version > version_actual Then
            'habilitar la actualización !
            bactualizar.Visible = True
        Else
            bactualizar.Visible = False
        End If
    End Sub
    'Método que se realiza al cargar el formulario
    Private Sub inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ver.Text = "v." & version_actual & ".0"
        Timer1.Enabled = True
        RadioButton1.Checked = True
    End Sub
    'Método que se realiza al producirse un fallo en la conexión
    Public Sub noconectado()
        breintentar.Visible = True
        estado.BackColor = Color.Firebrick
        estado2.Text = "Imposible conectar con el servidor"
        MsgBox("Esta versión de OGAME CALCULATOR requiere conexión a internet para un correcto funcionamiento" + vbLf + _
        "Comprueba que no haya ningún problema con tu conexión de lo contrario algunos servicios estarán deshabilitados", _
        MsgBoxStyle.Information, "Aviso de K.L.M. aka 'El Halcón'")
    End Sub
    'Método que se realiza cuando se logra establecer la conexión
    Public Sub conectado()
        breintentar.Visible = False
        estado.BackColor = Color.LimeGreen
        estado2.Text = "Conectado al servidor de OGAME Calculator 2006"
    End Sub
    'Método que realiza el cambio de color de la luz indicadora de estado , llamada ESTADO
    Public Sub conectando()
        estado.BackColor = Color.Gold
        estado2.Text = "Conectando.."
    End Sub
    'Método que se realiza al hacer clic sobre el botón INDICAR ACTUALIZACIÓN
    Private Sub bactualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bactualizar.Click
        descargar()
    End Sub
    'Método para efectuar la descarga
    Public Sub descargar()
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.calcserver.example/ogcalculator")
    End Sub
    'Método que se ejecuta al hacer clic sobre el botón CANCELAR
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
    'Método que se ejecuta cada 400 milisegundos
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If contador = 0 Then
            conectando()
        End If
        contador += 1
        If contador = 1 Then
            estado.BackColor = Color.Orange
        End If
        If contador = 2 Then
            estado.BackColor = Color.Gold
        End If
        If contador = 3 Then
            estado.BackColor = Color.Orange
        End If
        If contador = 4 Then
            estado.BackColor = Color.Gold
        End If
        If contador = 5 Then
            estado.BackColor = Color.Orange
        End If
        If contador = 6 Then
            estado.BackColor = Color.Gold
        End If
        If contador = 7 Then
            estado.BackColor = Color.Orange
        End If
        If contador = 8 Then
            estado.BackColor = Color.Gold
        End If
        If contador = 9 Then
            estado.BackColor = Color.Orange
        End If
        If contador = 10 Then
            estado.BackColor = Color.Gold
        End If
        If contador = 11 Then
            Timer1.Enabled = False
            Try
                conectar()
                actualizar()
                conectado()
                activar_sistema()
            Catch ex As Exception
                noconectado()
                activar_sistema()
            End Try
        End If
    End Sub
    'Método que activa el sistema incluso aunque no exista conexión a Internet, !! No estaña a la disposición !!
    Public Sub activar_sistema()
        Button1.Visible = True
        user.Enabled = True
        password.Enabled = True
        user.BackColor = Color.Ivory
        password.BackColor = Color.Ivory
        user.Focus()
    End Sub
    'Método que se ejecuta cada segundo
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        contador2 += 1
        If contador2 = 2 Then
            Timer2.Enabled = False
            If tipo = 1 Then
                Try
                    cargar_user()
                    If pass = password.Text Then
                        cargar_sesion()
                    Else
                        fallo.Text = "Contraseña errónea"
                    End If
                Catch ex As Exception
                    fallo.Text = "Usuario No Existente"
                End Try
            Else
                If tipo = 2 Then
                    nueva_sesion()
                End If
            End If
        End If
    End Sub
    'Método que realiza la carga de los datos del usuario (contraseña)
    Public Sub cargar_user()
        Dim fichero As StreamReader
        fichero = New StreamReader(user.Text + ".us")
        pass = fichero.ReadToEnd 'de aki obtengo el password del usuario deseado'
        fichero.Close()
    End Sub
    'Método que crea un nuevo usuario, almacenando su password, crear fichero con el nombre 
    'del usuario y la extensión .US por si acaso algún usuario sale llamado "actual"
    Public Sub crear_user()
        FileOpen(1, user.Text + ".us", OpenMode.Output)
        Print(1, password.Text)
        FileClose()
    End Sub
    'Método que carga la sesión del usuario actual
    Public Sub cargar_sesion()
        FileOpen(1, "actual.ogc", OpenMode.Output)
        Print(1, user.Text)
        FileClose()
        user.Text = ""
        password.Text = ""
        Dim panel As Form1
        panel = New Form1
        Me.Hide()
        panel.ShowDialog()
    End Sub
    'Método que realiza la creación de una nueva sesión de usuario
    Public Sub nueva_sesion()
        Dim confirmar As String
        Try
            cargar_user()
            fallo.Text = "Usuario ya existente"
        Catch ex As Exception
            TopMost = False
            confirmar = InputBox("Confirma la contraseña", "Seguridad")
            If confirmar = password.Text Then
                Try
                    crear_user()
                    fallo.ForeColor = Color.Lime
                    fallo.Text = "Usuario creado satisfactoriamente"
                    cargar_sesion()
                Catch ex2 As Exception
                    fallo.Text = "Error al guardar la información"
                End Try
            Else
                MsgBox("Confirmación errónea", MsgBoxStyle.Exclamation, "Atención")
            End If
        End Try
    End Sub
    Private Sub user_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles user.GotFocus
        user.Text = ""
        fallo.Text = ""
    End Sub

    Private Sub password_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles password.GotFocus
        password.Text = ""
        fallo.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles breintentar.Click
        Dim otro As New inicio2
        Me.Hide()
        otro.ShowDialog()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        tipo = 1
        RadioButton1.ForeColor = Color.Lime
        RadioButton2.ForeColor = Color.WhiteSmoke
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        tipo = 2
        RadioButton1.ForeColor = Color.WhiteSmoke
        RadioButton2.ForeColor = Color.Lime
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("Bienvenid@ a OGAME CALCULATOR 2006" + vbLf + "Todos los banners publicitarios que se cargan en esta aplicación, no dependen del programa sino de la página web de OGAME" + vbLf + vbLf + "Gracias por utilizar este programa", MsgBoxStyle.Information, "Aviso de K.L.M. aka 'El Halcón'")
    End Sub

    Private Sub estado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles estado.DoubleClick
        secreto += 1
        If secreto = 5 Then
            secreto = 0
            Dim codigo As String
            codigo = InputBox("Introduce la contraseña", "Acceso Restringido")
            If codigo = codigo_secreto Then
                MsgBox("Este programa ha sido desarrollado por Tomás Llorente Marín (KLM) para todos los usuarios de OGAME" _
                + vbLf + "OGAME CALCULATOR va dedicado a todas las personas que han colaborado, con sus ideas y sugerencias" _
                + vbLf + vbLf + _
                "Gracias a todos por participar" + _
               vbLf + vbLf + _
               "PD: Me gustaría agradecer especialmente, a mis amigos por haber colaborado, incluso al zumbado de Korvath al que no guardo rencor aun siendo un Renegado XDD !!!. A Sable y a Druvin por sus ideas. A Lucinda por su apoyo incondicional y a Ernesto por enseñarme a jugar a OGAME !!" + vbLf + vbLf + "Gracias a todos", MsgBoxStyle.Information, "Aviso")
            Else
                MsgBox("Código erróneo", MsgBoxStyle.Exclamation, "Aviso")
            End If
        End If
    End Sub

End Class
