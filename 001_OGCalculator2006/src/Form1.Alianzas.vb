' Keeps three text boxes in step with per-user text files named from the shared user value plus a
' fixed suffix: one handler loads them, one overwrites the files with the boxes' text, one clears
' the boxes without touching disk. Load and save must use the same suffixes. A routine fills the
' third box from a template, and a button launches a companion executable.
Option Strict Off
Option Explicit On 
Imports Microsoft.Win32
Imports System.Diagnostics.Process
Imports Microsoft.VisualBasic.ControlChars

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " CODIGO GENERADO POR EL DISEñADOR DE WINDOWS FORMS "

#End Region

    ''' <summary>
    ''' The relative path resolves against the current directory; without a Try, a missing file
    ''' raises to the caller.
    ''' </summary>
    Sub cargar_plantilla3()
        Dim leer As IO.TextReader = New IO.StreamReader("system/plantillas/solicitud.ogc")
        TextBox15.Text = leer.ReadToEnd
        leer.Close()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Each file has its own Try, so one missing file marks only its box with the fallback text
        ' while the others still load.
        Try
            Dim leer As IO.TextReader = New IO.StreamReader(user & "_externo.ogc")
            TextBox13.Text = leer.ReadToEnd
            leer.Close()
        Catch ex As Exception
            TextBox13.Text = "No hay datos"
        End Try
        Try
            Dim leer2 As IO.TextReader = New IO.StreamReader(user & "_interno.ogc")
            TextBox14.Text = leer2.ReadToEnd
            leer2.Close()
        Catch ex As Exception
            TextBox14.Text = "No hay datos"
        End Try
        Try
            Dim leer3 As IO.TextReader = New IO.StreamReader(user & "_solicitud.ogc")
            TextBox15.Text = leer3.ReadToEnd
            leer3.Close()
        Catch ex As Exception
            TextBox15.Text = "No hay datos"
        End Try
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Try
            ' Output mode truncates or creates the file; all three share file number 1, so each
            ' must close before the next opens, and a later failure leaves earlier files already
            ' overwritten.
            FileOpen(1, user & "_externo.ogc", OpenMode.Output)
            Print(1, TextBox13.Text)
            FileClose()
            FileOpen(1, user & "_interno.ogc", OpenMode.Output)
            Print(1, TextBox14.Text)
            FileClose()
            FileOpen(1, user & "_solicitud.ogc", OpenMode.Output)
            Print(1, TextBox15.Text)
            FileClose()
            MsgBox("Datos guardados satisfactoriamente", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Aviso")
        Catch ex As Exception
            ' A failed write skips its FileClose; without this one, file number 1 stays open.
            FileClose()
            MsgBox("Imposible guardar los datos", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Atención")
        End Try
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Only the boxes clear; saving afterwards writes empty files.
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Dim externo As String = "OGCC2006.exe"
        ' The path is built by plain concatenation, so App_Path's result must end with a directory
        ' separator.
        Dim principal As String = App_Path()
        Try
            Start(principal & externo)
        Catch ex As Exception
            MsgBox("Módulo no encontrado (OGCC2006.exe)" & vbLf & vbLf & "Es posible que la copia que estas utilizando este incompleta" & vbLf & vbLf & "Si has descargado el programa en un archivo zip, asegurate de haber descomprimido todos los datos" & vbLf & vbLf & "Visita la página oficial (http://descargas.example) para descargar una versión correcta", MsgBoxStyle.Critical, "Atención")
        End Try
    End Sub

End Class
