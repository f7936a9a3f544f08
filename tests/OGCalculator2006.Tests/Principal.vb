''' <summary>
''' La ventana principal de un usuario nuevo, abierta una vez para todas las pruebas de la
''' colección "Principal", como tras un inicio de sesión. Guarda los mensajes de la carga.
''' </summary>
Public Class Principal
    Public Const Usuario As String = "prueba"
    Public ReadOnly Ventana As OGCalculator2006.Form1
    Public ReadOnly MensajesCarga As List(Of String)

    Public Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        For Each f As String In Directory.GetFiles(".", Usuario & "_*.ogc")
            File.Delete(f)
        Next
        File.WriteAllText("actual.ogc", Usuario)
        Using d As New Dialogos
            Ventana = New OGCalculator2006.Form1
            Ventana.Show()
            Dialogos.Esperar(Function() Ventana.Button1.Visible, 20000)
            MensajesCarga = d.Mensajes
        End Using
    End Sub

    ''' <summary>Pulsa un botón como lo haría una persona: trae delante su pestaña y hace clic.</summary>
    Public Shared Sub Pulsar(ByVal boton As Button)
        Dim c As Control = boton
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
        Assert.True(boton.CanSelect, boton.Name & " no se puede pulsar")
        boton.PerformClick()
    End Sub

    ''' <summary>Clic sobre un control, como el de una persona.</summary>
    Public Shared Sub Clic(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Doble clic sobre un control, como el de una persona.</summary>
    Public Shared Sub DobleClic(ByVal control As Control)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub
End Class

<CollectionDefinition("Principal")>
Public Class PrincipalColeccion
    Implements ICollectionFixture(Of Principal)
End Class
