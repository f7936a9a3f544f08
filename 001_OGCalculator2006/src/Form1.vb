Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' String fields start as Nothing until something assigns them. Calling a member such as Length
    ''' or Trim on one before then throws NullReferenceException.
    ''' </summary>
    Private user As String

    ''' <summary>
    ''' pass1 starts as Nothing. In VB, comparing it with = to "" gives True, because string
    ''' equality treats Nothing as an empty string. Calling pass1.Equals("") instead throws
    ''' NullReferenceException.
    ''' </summary>
    Private pass1 As String
    ''' <summary>
    ''' pass2 follows the same rule. pass1 = pass2 is True while both are still Nothing, so equality
    ''' alone cannot show that either value was ever entered.
    ''' </summary>
    Private pass2 As String
    ''' <summary>
    ''' ok1 to ok4 read False until set, so a False cannot be told apart from never having been
    ''' assigned.
    ''' </summary>
    Private ok1 As Boolean
    ''' <summary>
    ''' Converted with CInt, a True Boolean gives -1 and False gives 0. Summing converted flags
    ''' therefore counts downward: three True values add up to -3.
    ''' </summary>
    Private ok2 As Boolean
    Private ok3 As Boolean
    Private ok4 As Boolean
    ''' <summary>
    ''' Strings are immutable, so each assignment to password replaces the reference instead of
    ''' editing the old text. The earlier value stays in memory until it is collected.
    ''' </summary>
    Private password As String
    ''' <summary>
    ''' password2 = password evaluates True while both are unassigned, under the same VB string
    ''' comparison as pass1 and pass2.
    ''' </summary>
    Private password2 As String
    ''' <summary>
    ''' Concatenating with &amp; treats Nothing as empty, so "C:\" &amp; dir1 yields "C:\" before
    ''' assignment. System.IO.Path.Combine throws ArgumentNullException while dir1 is still Nothing.
    ''' </summary>
    Private dir1 As String

    ''' <summary>
    ''' String.IsNullOrEmpty(dir2) returns True both before assignment and after "" is assigned, so
    ''' one test covers both states.
    ''' </summary>
    Private dir2 As String
    Private dir3 As String
    ''' <summary>
    ''' VB checks Integer arithmetic for overflow by default. Adding 1 to ventana at
    ''' Integer.MaxValue (2147483647) therefore throws OverflowException instead of wrapping to a
    ''' negative number.
    ''' </summary>
    Private ventana As Integer
    ''' <summary>
    ''' estado_inicial reads 0 before any assignment, which cannot be told apart from an explicit
    ''' assignment of 0.
    ''' </summary>
    Private estado_inicial As Integer
    ''' <summary>
    ''' The \ operator truncates, so cont_inicial \ 60 gives 2 when the field holds 125. The /
    ''' operator converts to Double and gives about 2.083 instead.
    ''' </summary>
    Private cont_inicial As Integer
    Private colorboton As Integer

    ''' <summary>
    ''' Unlike activado, these are Integers, so they can hold more than two values. They start at 0.
    ''' </summary>
    Private activado1 As Integer
    ''' <summary>
    ''' A Select Case on activado2 with no Case Else runs nothing for values that no Case matches,
    ''' and an Integer accepts any 32-bit value.
    ''' </summary>
    Private activado2 As Integer
    Private cat As Integer 'categorias
    'opciones de pestaña aux 1 (configuracion)
    Private global1 As Integer
    ''' <summary>
    ''' global1 and global2 are ordinary Private instance fields, not Shared. Each Form1 instance
    ''' keeps its own copy, and a second instance starts again at 0.
    ''' </summary>
    Private global2 As Integer
    'opciones de pestaña aux 2 (calculadora)
    Private m5 As Integer
    Private c5 As Integer
    Private d5 As Integer
    'opciones de pestaña aux 3 (tecnologia)
    Private m55 As Integer
    ''' <summary>
    ''' These Integers are per instance and start at 0 like the groups above them. Returning a group
    ''' to its start state means assigning each field separately.
    ''' </summary>
    Private c55 As Integer
    Private d55 As Integer

    ''' <summary>
    ''' dir4 starts as Nothing, like dir1 to dir3.
    ''' </summary>
    Private dir4 As String

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Components added to this container, such as timers and the tooltip, are disposed along with
    ''' it. A component created outside the container needs its own Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses. Assigning
    ''' another object to one of these fields moves those handlers to the new object, and setting it
    ''' to Nothing detaches them.
    ''' </summary>
    Friend WithEvents crista4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox values are strings. CInt or CDbl on empty or non-numeric text throws
    ''' InvalidCastException, while Integer.TryParse returns False instead.
    ''' </summary>
    Friend WithEvents metal2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label text is display-only. Showing a number on Label25 needs CStr or ToString, and both
    ''' format according to the current culture.
    ''' </summary>
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' Val(metal3.Text) never throws on text. It reads leading digits and stops at the first
    ''' character it cannot use, so Val("150k") gives 150 and Val("") gives 0.
    ''' </summary>
    Friend WithEvents metal3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Val accepts only a period as the decimal separator, whatever the culture: Val("1,5") returns
    ''' 1. CDbl("1,5") returns 1.5 when the current culture uses a comma.
    ''' </summary>
    Friend WithEvents metal4 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text reads as "" rather than Nothing once the box is cleared, so calling Length or
    ''' Trim on it does not throw.
    ''' </summary>
    Friend WithEvents cristal5 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ListBox reports SelectedIndex as -1 when nothing is selected, so indexing Items with it
    ''' throws. The same holds for every ListBox field on this form.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' MaxLength defaults to 32767 characters and limits only what the user types. Text assigned
    ''' from code may be longer.
    ''' </summary>
    Friend WithEvents cristal1 As System.Windows.Forms.TextBox
    Friend WithEvents cristal2 As System.Windows.Forms.TextBox
    Friend WithEvents cristal3 As System.Windows.Forms.TextBox
    Friend WithEvents cristal4 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents deu5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With Enabled set to False, the mouse and keyboard can no longer raise Click. Calling the
    ''' handler method directly from code still runs it.
    ''' </summary>
    Friend WithEvents Button39 As System.Windows.Forms.Button
    ''' <summary>
    ''' Calling Hide or setting Visible on a TabPage leaves its tab header in place. Removing the
    ''' page from the TabControl's TabPages hides it, and Add puts it back at the end unless Insert
    ''' is given an index.
    ''' </summary>
    Friend WithEvents Cos_niv As System.Windows.Forms.TabPage
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' Integer.TryParse rejects "12.5" under the default Integer style and leaves its output at 0.
    ''' CInt("12.5") instead returns 12 through round-half-to-even.
    ''' </summary>
    Friend WithEvents psatelite As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' The default Integer style also rejects group separators, so Integer.TryParse("1.000")
    ''' returns False instead of 1000.
    ''' </summary>
    Friend WithEvents tMAX As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Integer.TryParse("3000000000") returns False because the value exceeds 2147483647.
    ''' Long.TryParse accepts it.
    ''' </summary>
    Friend WithEvents cant_sat As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents psatelites As System.Windows.Forms.TextBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents satelites As System.Windows.Forms.TabPage
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Double written to Text from code follows the current culture, so 1.5 can appear as "1,5".
    ''' Reading it back with Val then gives 1.
    ''' </summary>
    Friend WithEvents nivF1 As System.Windows.Forms.TextBox
    Friend WithEvents nmetal As System.Windows.Forms.TextBox
    Friend WithEvents ncristal As System.Windows.Forms.TextBox
    Friend WithEvents ndeuterio As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' CInt and CLng round halves to even: CLng(2.5) is 2 and CLng(3.5) is 4. Fix(-2.5) truncates
    ''' to -2, while Math.Floor(-2.5) gives -3.
    ''' </summary>
    Friend WithEvents nenergia As System.Windows.Forms.TextBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents nfusion As System.Windows.Forms.TextBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents fusion As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToString("N0") groups thousands by culture, so 1234567 can show as "1,234,567" or
    ''' "1.234.567". Val then returns 1 for the first form and 1.234 for the second, because it
    ''' stops at a comma or at a second period.
    ''' </summary>
    Friend WithEvents metal As System.Windows.Forms.TextBox
    Friend WithEvents cristal As System.Windows.Forms.TextBox
    Friend WithEvents metal5 As System.Windows.Forms.TextBox
    Friend WithEvents deuterio As System.Windows.Forms.TextBox
    Friend WithEvents energia As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cfusion As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmetal As System.Windows.Forms.TextBox
    Friend WithEvents ccristal As System.Windows.Forms.TextBox
    Friend WithEvents cdeuterio As System.Windows.Forms.TextBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents e_final As System.Windows.Forms.TextBox
    Friend WithEvents suma1 As System.Windows.Forms.TextBox
    Friend WithEvents suma2 As System.Windows.Forms.TextBox
    Friend WithEvents Cos_niv5 As System.Windows.Forms.TabPage
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents MAXe As System.Windows.Forms.TextBox
    Friend WithEvents sumaf As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents graviton As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Hiding extras hides every child control. Each child's Visible getter then returns False even
    ''' if that child was set True, and the child reappears when the panel is shown.
    ''' </summary>
    Friend WithEvents extras As System.Windows.Forms.Panel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents nnfusion As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents cristaF2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Location of a control inside extras2 is relative to the panel, not the form, so moving
    ''' the panel moves its children with it.
    ''' </summary>
    Friend WithEvents extras2 As System.Windows.Forms.Panel
    Friend WithEvents prod_hora As System.Windows.Forms.TabPage
    ''' <summary>
    ''' SelectedIndexChanged is raised when code changes SelectedIndex as well as on a click.
    ''' SelectedIndex is -1 only while the control has no pages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' CheckedChanged fires for clicks and for code that sets Checked. A handler that sets another
    ''' box's Checked can therefore start that box's handler in turn.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' AxWebBrowser wraps an ActiveX control. It must be created and called on the form's UI
    ''' thread, which runs in a single-threaded apartment.
    ''' </summary>
    Friend WithEvents AxWebBrowser4 As AxSHDocVw.AxWebBrowser
    ''' <summary>
    ''' Navigate returns before the page has loaded. DocumentComplete reports completion and can
    ''' fire once per frame as well as once for the top-level page, so code that reads the document
    ''' has to wait for it.
    ''' </summary>
    Friend WithEvents AxWebBrowser3 As AxSHDocVw.AxWebBrowser
    Friend WithEvents Button21 As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. Handlers can
    ''' therefore touch controls directly, but a slow handler freezes the window, and ticks never
    ''' overlap.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents metaF2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Uri.TryCreate with UriKind.Absolute returns False for a host typed without a scheme such as
    ''' http:, so typed text may need a scheme added before it works as an absolute address.
    ''' </summary>
    Friend WithEvents url As System.Windows.Forms.TextBox
    Friend WithEvents navegacion As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    ''' <summary>
    ''' CheckState reaches Indeterminate only when ThreeState is True or when code sets it. Checked
    ''' reads True for both Checked and Indeterminate.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents AxWebBrowser2 As AxSHDocVw.AxWebBrowser
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents pcalculator As System.Windows.Forms.Panel
    ''' <summary>
    ''' Reloj is a Windows Forms Timer as well. Ticks missed while the UI thread is busy are not
    ''' replayed, so counting ticks drifts from real elapsed time.
    ''' </summary>
    Friend WithEvents Reloj As System.Windows.Forms.Timer
    ''' <summary>
    ''' ToString("00") pads to two digits, so 7 shows as "07", while 7.ToString() gives "7".
    ''' </summary>
    Friend WithEvents hor As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    ''' <summary>
    ''' A control field named min does not clash with Math.Min, which is always reached through its
    ''' class.
    ''' </summary>
    Friend WithEvents min As System.Windows.Forms.Label
    Friend WithEvents deuteriF2 As System.Windows.Forms.TextBox
    Friend WithEvents seg As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' DateTime.Now.ToShortDateString follows the regional settings, so the same date prints in
    ''' different orders on differently configured machines.
    ''' </summary>
    Friend WithEvents fecha As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents bbloquear As System.Windows.Forms.Button
    ''' <summary>
    ''' This name contains ñ. The source file must be saved in an encoding that keeps that
    ''' character, or the name stops matching its uses.
    ''' </summary>
    Friend WithEvents señal As System.Windows.Forms.Label
    Friend WithEvents categorias As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents nnenergia As System.Windows.Forms.TextBox
    Friend WithEvents crista8 As System.Windows.Forms.TextBox
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    ''' <summary>
    ''' A path typed into texdir may end with or without a backslash. Path.Combine handles both
    ''' cases, while joining with &amp; can double the separator or leave it out.
    ''' </summary>
    Friend WithEvents texdir As System.Windows.Forms.TextBox
    Friend WithEvents tselection As System.Windows.Forms.TextBox
    Friend WithEvents popciones As System.Windows.Forms.Panel
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents meta8 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents nivI1 As System.Windows.Forms.TextBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents deuteri8 As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    ''' <summary>
    ''' With Sorted set to True, items are ordered as strings, so "Item 10" lands before "Item 2",
    ''' and positions no longer follow insertion order.
    ''' </summary>
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents alliance As System.Windows.Forms.TabPage
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning a new Image does not dispose the previous one. An image loaded with Image.FromFile
    ''' also keeps its file locked until that image is disposed.
    ''' </summary>
    Friend WithEvents segurity_icon As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Lines joined with vbCrLf break only when Multiline is True. A lone vbLf does not start a new
    ''' line in a standard Windows TextBox.
    ''' </summary>
    Friend WithEvents ayuda_edificios As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents crista7 As System.Windows.Forms.TextBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons in the same container exclude each other. Moving one of these into another
    ''' panel makes it independent of the rest.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents meta7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Moving the selection between radio buttons raises CheckedChanged twice: once on the button
    ''' being cleared and once on the button being set. A handler reads Checked to tell which case
    ''' it is in.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents deuteri1 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri7 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ayuda_tech As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents nivI2 As System.Windows.Forms.TextBox
    Friend WithEvents niv5 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents meta1 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndexChanged also fires when code sets SelectedIndex or clears Items. Code that
    ''' refills several lists one after another can therefore trigger their handlers partway
    ''' through.
    ''' </summary>
    Friend WithEvents lcompra1c As System.Windows.Forms.ListBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents lcompra1a As System.Windows.Forms.ListBox
    Friend WithEvents crista1 As System.Windows.Forms.TextBox
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 keeps firing at its Interval until Stop is called or Enabled is set to False.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Cos_niv3 As System.Windows.Forms.TabPage
    Friend WithEvents crista6 As System.Windows.Forms.TextBox
    Friend WithEvents meta6 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri2 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri6 As System.Windows.Forms.TextBox
    Friend WithEvents crista5 As System.Windows.Forms.TextBox
    Friend WithEvents meta5 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri5 As System.Windows.Forms.TextBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    ''' <summary>
    ''' Items holds Objects. Each entry is displayed through its ToString unless DisplayMember names
    ''' a property to show instead.
    ''' </summary>
    Friend WithEvents lcompra1b As System.Windows.Forms.ListBox
    Friend WithEvents lcompra1d As System.Windows.Forms.ListBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents lcompra1e As System.Windows.Forms.ListBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents meta2 As System.Windows.Forms.TextBox
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents lcompra2e As System.Windows.Forms.ListBox
    Friend WithEvents nndeuterio As System.Windows.Forms.TextBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents ac2 As System.Windows.Forms.TextBox
    Friend WithEvents ac1 As System.Windows.Forms.TextBox
    Friend WithEvents ac3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ayuda_naves As System.Windows.Forms.TextBox
    Friend WithEvents crista2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Text on this RichTextBox discards formatting. Setting Rtf to text that is not valid
    ''' RTF throws ArgumentException.
    ''' </summary>
    Friend WithEvents mensaje As System.Windows.Forms.RichTextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents deuteriF1 As System.Windows.Forms.TextBox
    Friend WithEvents niv4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    ''' <summary>
    ''' With SizeMode left at Normal, an image larger than the box is clipped at its right and
    ''' bottom edges. Zoom scales the image and keeps its proportions.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip instance serves every control. Each control's text is attached with SetToolTip
    ''' on this instance.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents metaF1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' FindStringExact returns ListBox.NoMatches (-1) when no item matches, so its result needs the
    ''' same -1 check as SelectedIndex.
    ''' </summary>
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Cos_niv4 As System.Windows.Forms.TabPage
    Friend WithEvents metal1 As System.Windows.Forms.TextBox
    Friend WithEvents meta4 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri4 As System.Windows.Forms.TextBox
    Friend WithEvents crista3 As System.Windows.Forms.TextBox
    Friend WithEvents meta3 As System.Windows.Forms.TextBox
    Friend WithEvents deuteri3 As System.Windows.Forms.TextBox
    Friend WithEvents cristaF1 As System.Windows.Forms.TextBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents lcompra2d As System.Windows.Forms.ListBox
    Friend WithEvents lcompra2c As System.Windows.Forms.ListBox
    Friend WithEvents lcompra2b As System.Windows.Forms.ListBox
    Friend WithEvents lcompra2a As System.Windows.Forms.ListBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents tabpage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A control has one parent at a time. Adding a TabPage to this control's TabPages while it
    ''' belongs to another TabControl moves it here.
    ''' </summary>
    Friend WithEvents OGAMETAB As System.Windows.Forms.TabControl
    Friend WithEvents Button54 As System.Windows.Forms.Button
    ''' <summary>
    ''' web_ogame1 to web_ogame5 are separate browser instances, so each keeps its own current page
    ''' and back/forward history.
    ''' </summary>
    Friend WithEvents web_ogame5 As AxSHDocVw.AxWebBrowser
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents ac5 As System.Windows.Forms.TextBox
    Friend WithEvents ac4 As System.Windows.Forms.TextBox
    Friend WithEvents ac6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Hiding the tab that holds this browser does not unload its page. The page stays loaded until
    ''' it navigates away or the control is disposed.
    ''' </summary>
    Friend WithEvents web_ogame2 As AxSHDocVw.AxWebBrowser
    Friend WithEvents ayuda_def As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents niv3 As System.Windows.Forms.TextBox
    Friend WithEvents Cos_niv2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GoBack and GoForward throw a COMException when this instance has no page in that direction
    ''' of its own history.
    ''' </summary>
    Friend WithEvents web_ogame4 As AxSHDocVw.AxWebBrowser
    Friend WithEvents web_ogame3 As AxSHDocVw.AxWebBrowser
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents nncristal As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents others As System.Windows.Forms.TabPage
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents alca As System.Windows.Forms.Label
    Friend WithEvents Button57 As System.Windows.Forms.Button
    ''' <summary>
    ''' The default Integer style allows leading and trailing spaces, so Integer.TryParse(" 5 ")
    ''' succeeds with 5.
    ''' </summary>
    Friend WithEvents nphalanx As System.Windows.Forms.TextBox
    Friend WithEvents alcance2 As System.Windows.Forms.TextBox
    Friend WithEvents nimpulso As System.Windows.Forms.TextBox
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents alcance1 As System.Windows.Forms.TextBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents help As System.Windows.Forms.TabPage
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    ''' <summary>
    ''' With SelectionMode set to MultiSimple or MultiExtended, SelectedIndex reports only the
    ''' lowest selected index, and SelectedIndices lists all of them.
    ''' </summary>
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents portada As System.Windows.Forms.TabPage
    Friend WithEvents imglogo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' aviso_inicial, like the other timers, keeps raising Tick until it is stopped or disabled.
    ''' </summary>
    Friend WithEvents aviso_inicial As System.Windows.Forms.Timer
    Friend WithEvents ainicial As System.Windows.Forms.Label
    Friend WithEvents nnmetal As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' Disabling actualizar inside a long handler shows no change until the handler returns,
    ''' because repainting waits for the UI thread to become free.
    ''' </summary>
    Friend WithEvents actualizar As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    ''' <summary>
    ''' Each AxWebBrowser hosts a native control. Its Document is not available until a navigation
    ''' has completed.
    ''' </summary>
    Friend WithEvents web_ogame1 As AxSHDocVw.AxWebBrowser
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

#End Region
End Class
