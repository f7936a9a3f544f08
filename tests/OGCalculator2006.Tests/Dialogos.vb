Imports System.Reflection
Imports System.Threading

''' <summary>
''' Ayuda de las pruebas: contesta los diálogos modales que abren los manejadores (MsgBox, InputBox
''' y las ventanas del programa), para que ninguna prueba espere a una persona. En un proceso hijo
''' escribe cada diálogo en la salida, para que la prueba que lo lanzó los lea.
''' </summary>
Public Class Dialogos
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    Public ReadOnly Entradas As New Queue(Of String)
    Public ReadOnly Ventanas As New Queue(Of Action(Of Form))
    Public Eco As Boolean
    Private ReadOnly vistos As New List(Of Form)
    Private WithEvents reloj As New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Private Sub reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles reloj.Tick
        ' Solo la última ventana modal abierta: la que está delante y espera respuesta.
        Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(v) v.Modal AndAlso v.Visible)
        If f IsNot Nothing AndAlso Not vistos.Contains(f) Then
            vistos.Add(f)
            If f.GetType().Name = "MessageBoxForm" Then
                Dim texto As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                Mensajes.Add(texto)
                If Eco Then Console.WriteLine("MSG " & texto.Replace(vbLf, " "))
                f.DialogResult = DialogResult.OK
            ElseIf f.GetType() Is GetType(Form) Then
                If Eco Then Console.WriteLine("INPUT " & f.Text)
                f.Controls.OfType(Of TextBox)().First().Text = Entradas.Dequeue()
                f.DialogResult = DialogResult.OK
            ElseIf Ventanas.Count > 0 Then
                If Eco Then Console.WriteLine("FORM " & f.GetType().Name)
                Ventanas.Dequeue()(f)
            End If
        End If
    End Sub

    ''' <summary>Atiende la cola de mensajes hasta que se cumple la condición o pasa el tiempo.</summary>
    Public Shared Function Esperar(ByVal condicion As Func(Of Boolean), Optional ByVal ms As Integer = 10000) As Boolean
        Dim fin As Date = Now.AddMilliseconds(ms)
        While Not condicion()
            If Now > fin Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Ejecuta en un proceso hijo el paso Shared metodo(Dialogos) de la clase dada, para los pasos
    ''' que terminan el programa con End, y devuelve lo que escribió.
    ''' </summary>
    Public Shared Function EnHijo(ByVal clase As Type, ByVal metodo As String) As String
        Dim info As New ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & clase.FullName & " " & metodo)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim p As Process = Process.Start(info)
        Dim salida As String = p.StandardOutput.ReadToEnd()
        If Not p.WaitForExit(60000) Then p.Kill()
        Return salida
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub
End Class
