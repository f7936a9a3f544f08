Imports System.Data.OleDb
Imports System.Math
Imports System.Object
Imports System.String
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Threading.Thread
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Field initializers below run right after MyBase.New and before InitializeComponent, so the
    ''' address and state fields already hold their defaults when designer code runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so the container's components are
        ' released only on that path and never from finalization.
        If disposing Then
            ' This check guards against the container never having been assigned.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Base disposal runs in both cases and runs last, so the form's controls, including the
        ' browser controls, are released after the container's components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
#End Region
    ''' <summary>
    ''' Dim at class level makes these fields Private, so only Form1 can change these addresses,
    ''' including code in its other partial files.
    ''' </summary>
    Dim def1 As String = "http://www.ogtools.example/site"
    Dim def2 As String = "http://www.ogtools.example/ogcalculator/ayuda_alianza.html"
    Dim def3 As String = "http://board.ogame.com.es"
    Dim def4 As String = "http://www.ogame.com.es"
    Dim dirayuda As String = "http://www.ogtools.example/site/ogcayuda.pdf"
    ''' <summary>
    ''' These flags and counters take the values set here whenever a new Form1 is created.
    ''' </summary>
    Dim activado As Boolean = False
    Dim cont As Integer = 0
    Dim error_config As Integer = 0
    Dim tven As Integer = 0
    Dim secreto As Integer = 0
    Dim Idioma As Integer = 1
End Class
