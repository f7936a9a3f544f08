' Shows seven editable plain-text notes for the user whose name is stored in actual.ogc, loads
' each from a file named after that user, and writes them all back when the save button is
' clicked. The load handler must run first, because it fills the user field that every file name
' is built from. One shared font size drives all seven boxes and changes one point per click. Only
' the sixth tab shows a small form for adding an attacker entry to the fifth box, and switching to
' any other tab hides and empties that form.
Option Explicit On
Partial Public Class notas

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Font size in points shared by all seven note boxes; starts at 9, which is also the reset
    ''' value.
    ''' </summary>
    Dim tam As Single = 9
    ''' <summary>
    ''' Whole contents of actual.ogc, set once on load and used as the prefix of every note file
    ''' name.
    ''' </summary>
    Dim user As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes without writing anything, so edits made since the last save are lost.
        Me.Close()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub notas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Relative path, so it is resolved against the current working directory. ReadToEnd
            ' keeps any trailing line break, which then becomes part of the name and of every file
            ' name.
            Dim readactual As New System.IO.StreamReader("actual.ogc")
            user = readactual.ReadToEnd
            readactual.Close()
            Label6.Text = "  Notas de " + user.ToUpper
            sizes.Text = tam
        Catch ex As Exception
            ' If reading fails, the program shows this message and then exits through End, so the
            ' notes below are never loaded with an empty user.
            MsgBox("Se ha producido un error crítico, al cargar los datos de usuario. Ponte en contacto con nosotros (soporte@calculadora.example) para mas información", MsgBoxStyle.Critical, "Fallo de inicialización")
            End

        End Try

        ' The size from the field is applied here because the designer fonts are not taken from
        ' it.
        mensaje1.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mensaje2.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mensaje3.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mensaje4.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mensaje5.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        mensaje6.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mensaje7.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        ' Each file is read in its own Try, so a missing file only puts the placeholder text in its
        ' own box and the other notes still load.
        Try
            mensaje1.LoadFile(user + "_nalianza.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje1.Text = "No hay datos"
        End Try
        Try
            mensaje2.LoadFile(user + "_ncoords.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje2.Text = "No hay datos"
        End Try
        Try
            mensaje3.LoadFile(user + "_nescombros.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje3.Text = "No hay datos"
        End Try
        Try
            mensaje4.LoadFile(user + "_nespionaje.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje4.Text = "No hay datos"
        End Try
        Try
            mensaje5.LoadFile(user + "_natacantes.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje5.Text = "No hay datos"
        End Try
        Try
            mensaje6.LoadFile(user + "_notas.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje6.Text = "No hay datos"
        End Try
        Try
            mensaje7.LoadFile(user + "_nbatalla.ogc", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            mensaje7.Text = "No hay datos"
        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' File number 1 is reused for each note, so each file is closed before the next
            ' FileOpen. Output mode creates the file or empties an existing one. If a write
            ' throws, the exception leaves this handler after the Finally, so the form stays open.
            FileOpen(1, (user + "_nalianza.ogc"), OpenMode.Output)
            Print(1, mensaje1.Text)
            FileClose()
            FileOpen(1, (user + "_ncoords.ogc"), OpenMode.Output)
            Print(1, mensaje2.Text)
            FileClose()
            FileOpen(1, (user + "_nescombros.ogc"), OpenMode.Output)
            Print(1, mensaje3.Text)
            FileClose()
            FileOpen(1, (user + "_nespionaje.ogc"), OpenMode.Output)
            Print(1, mensaje4.Text)
            FileClose()
            FileOpen(1, (user + "_natacantes.ogc"), OpenMode.Output)
            Print(1, mensaje5.Text)
            FileClose()
            FileOpen(1, (user + "_notas.ogc"), OpenMode.Output)
            Print(1, mensaje6.Text)
            FileClose()
            FileOpen(1, (user + "_nbatalla.ogc"), OpenMode.Output)
            Print(1, mensaje7.Text)
        Finally
            ' Closes the last file, and also any file left open by a write that failed above.
            FileClose()
        End Try

        ' Close ends ShowDialog: a modal form is only hidden, so the instance and its text stay in
        ' memory. Hide would leave the main window disabled under Mono.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The check runs before the decrement, so the size can fall to 4. At 5 a click gives 4,
        ' and at 4 the message is shown.
        If tam < 5 Then
            MsgBox("Mínimo alcanzado", MsgBoxStyle.Exclamation, "Atención")
        Else

            tam = tam - 1

            ' The Single is turned into text by implicit conversion.
            sizes.Text = tam

            mensaje1.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje2.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje3.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje4.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje5.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje6.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje7.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The check runs before the increment, so the size can reach 61. At 60 a click gives 61,
        ' and at 61 the message is shown.
        If tam > 60 Then
            MsgBox("Máximo alcanzado", MsgBoxStyle.Exclamation, "Atención")
        Else

            tam = tam + 1

            sizes.Text = tam

            mensaje1.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje2.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje3.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje4.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje5.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje6.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje7.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Resets to the same starting size as the field, with no range check needed.
        tam = 9

            sizes.Text = tam

            mensaje1.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje2.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje3.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje4.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje5.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje6.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

            mensaje7.Font = New Font("Arial", tam, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ocultar()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Shows the attacker entry panel and puts a blank coordinates template in the field.
        asistente.Show()
        coords.Text = "[ : : ]"
    End Sub

    ''' <summary>
    ''' Called on every tab change except to index 5 and by Button6, so the entry fields start empty
    ''' each time the panel is reopened.
    ''' </summary>
    Public Sub ocultar()
        asistente.Hide()
        nom.Text = ""
        planet.Text = ""
        coords.Text = ""
    End Sub

    Private Sub tab_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab.SelectedIndexChanged
        ' Only index 5, the tab whose box receives Button8 entries, shows the button that opens
        ' the entry panel. Every other index also hides and clears the panel.
        Select Case tab.SelectedIndex
            Case 0
                Button7.Hide()
                ocultar()

            Case 1
                Button7.Hide()
                ocultar()

            Case 2
                Button7.Hide()
                ocultar()

            Case 3
                Button7.Hide()
                ocultar()

            Case 4
                Button7.Hide()
                ocultar()

            Case 5

                Button7.Show()

            Case 6
                Button7.Hide()
                ocultar()

        End Select
    End Sub

    Private Sub coords_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles coords.LostFocus
        ' Puts the template back when the field is left empty, so an entry always has a
        ' coordinates value.
        If coords.Text = "" Then coords.Text = "[ : : ]"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Adds one block at the end of the attacker notes, with line feeds separating the fields
        ' and closing the block. Nothing is saved until Button3 is clicked.
        mensaje5.Text = mensaje5.Text + vbLf + "Nombre Atacante: " + nom.Text + vbLf + "Planeta: " + planet.Text + vbLf + "Coordenadas: " + coords.Text + vbLf
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Tab order and box order differ: index 4 clears mensaje7, index 5 clears mensaje5 and
        ' index 6 clears mensaje6. Only the box shown on the current tab is emptied, and its file
        ' keeps its contents until the next save.
        Select Case tab.SelectedIndex
            Case 0
                mensaje1.Text = ""
            Case 1
                mensaje2.Text = ""
            Case 2
                mensaje3.Text = ""
            Case 3
                mensaje4.Text = ""
            Case 4
                mensaje7.Text = ""
            Case 5
                mensaje5.Text = ""
            Case 6
                mensaje6.Text = ""
        End Select
    End Sub

End Class
