''' <summary>
''' Lets the user choose between four fixed default addresses and four custom ones, kept per user in
''' files whose names start with the user name. On load the user name comes from actual.ogc, then
''' cargar_config fills the four boxes from that user's files. Any failure while loading falls back
''' to the defaults by checking RadioButton1. Button3 saves and closes, and Button1 closes without
''' saving.
''' </summary>
Public Class config

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This only enables the boxes; disabling them when the option is left is done by
    ''' RadioButton1's handler, which fires on the same switch.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        url1.Enabled = True
        url2.Enabled = True
        url3.Enabled = True
        url4.Enabled = True
    End Sub

    ''' <summary>
    ''' Choosing the defaults overwrites whatever custom text the boxes held, so a later save stores
    ''' the defaults.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim con1 As String = "http://www.homepage.example/inicio"
        Dim con2 As String = "http://www.homepage.example/ogcalculator/ayuda_alianza.html"
        Dim con3 As String = "http://board.ogame.com.es"
        Dim con4 As String = "http://www.ogame.com.es"
        url1.Text = con1
        url2.Text = con2
        url3.Text = con3
        url4.Text = con4
        url1.Enabled = False
        url2.Enabled = False
        url3.Enabled = False
        url4.Enabled = False
    End Sub

    ''' <summary>
    ''' If saving throws, the form stays open so the user can retry or leave with Button1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            guardar_cambios()
            Me.Close()
        Catch ex As Exception
            MsgBox("Se ha producido un error inesperado, imposible guardar la configuración", MsgBoxStyle.Critical, "Configuración")
        End Try
    End Sub

    ''' <summary>
    ''' Output mode replaces each file's previous contents, and number 1 is closed before the next
    ''' file reuses it.
    ''' </summary>
    Public Sub guardar_cambios()
        'guardamos url1
        FileOpen(1, user & "_internet.ogc", OpenMode.Output)
        Print(1, url1.Text)
        FileClose()

        'guardamos url2
        FileOpen(1, user & "_alianza.ogc", OpenMode.Output)
        Print(1, url2.Text)
        FileClose()

        'guardamos url3
        FileOpen(1, user & "_foro.ogc", OpenMode.Output)
        Print(1, url3.Text)
        FileClose()

        'guardamos url4
        FileOpen(1, user & "_ogameURL.ogc", OpenMode.Output)
        Print(1, url4.Text)
        FileClose()
    End Sub

    Dim user As String
    Private Sub config_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim actual As New System.IO.StreamReader("actual.ogc")
            user = actual.ReadToEnd
            actual.Close()
        Catch ex As Exception
            ' With no user name no configuration file can be found, so the whole application ends.
            MsgBox("Se ha producido un error crítico, al cargar los datos de usuario. Ponte en contacto con nosotros para mas información", MsgBoxStyle.Critical, "Fallo de inicialización")
            End
        End Try

        Try
            cargar_config()
        Catch ex As Exception
            RadioButton1.Checked = True
        End Try
    End Sub

    Public Sub cargar_config()
        ' This is checked first so the boxes are editable. If any file is missing, config_Load
        ' switches to the defaults and replaces the values already read.
        RadioButton2.Checked = True
        'cargamos url1
        Dim conf1 As New System.IO.StreamReader(user & "_internet.ogc")
        url1.Text = conf1.ReadToEnd
        conf1.Close()

        'cargamos url2
        Dim conf2 As New System.IO.StreamReader(user & "_alianza.ogc")
        url2.Text = conf2.ReadToEnd
        conf2.Close()

        'cargamos url3
        Dim conf3 As New System.IO.StreamReader(user & "_foro.ogc")
        url3.Text = conf3.ReadToEnd
        conf3.Close()

        'cargamos url4
        Dim conf4 As New System.IO.StreamReader(user & "_ogameURL.ogc")
        url4.Text = conf4.ReadToEnd
        conf4.Close()
    End Sub
End Class
