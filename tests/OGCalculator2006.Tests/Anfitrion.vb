Imports System.Reflection

''' <summary>
''' Entrada del proceso hijo de Dialogos.EnHijo: ejecuta el paso pedido con los diálogos en eco.
''' </summary>
Public Module Anfitrion
    Public Sub Main(ByVal args As String())
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Using d As New Dialogos With {.Eco = True}
            Assembly.GetExecutingAssembly().GetType(args(0)).GetMethod(args(1)).Invoke(Nothing, New Object() {d})
        End Using
        Console.WriteLine("FIN")
    End Sub
End Module
