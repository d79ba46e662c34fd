Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user does. Message boxes and modal dialogs run their own
''' message loops; a timer that ticks inside those loops reads and answers them.
''' </summary>
Public Module Ui
    ''' <summary>Texts of the message boxes shown since the last Reset.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Buttons that the next message boxes are answered with, in order; then Yes/OK.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly Dialogs As New Dictionary(Of String, Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)
    Private ReadOnly Seen As New Dictionary(Of Form, Date)
    Private WithEvents Clock As Timer

    ''' <summary>Starts a test: hides the last test's windows, forgets messages and handlers, and ticks on this thread.</summary>
    Public Sub Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
        Next
        Messages.Clear() : Answers.Clear() : Dialogs.Clear() : Answered.Clear() : Seen.Clear()
        If Clock IsNot Nothing Then Clock.Dispose()
        Clock = New Timer With {.Interval = 40}
        Clock.Start()
    End Sub

    ''' <summary>Logs in from frmLogin, as clsInicio starts the program behind the licence check.</summary>
    Public Function Login(Optional user As String = "admin", Optional password As String = "admin") As frmPrincipal
        Reset()
        frmprincial = Nothing
        mdlGral.login = New frmLogin
        mdlGral.login.Show()
        mdlGral.login.txtusr.Text = user
        mdlGral.login.txtpass.Text = password
        mdlGral.login.btnIngresar.PerformClick()
        Return frmprincial
    End Function

    ''' <summary>Clicks a menu button of the main window and returns the screen it hosts.</summary>
    Public Function Open(menuButton As Button) As Form
        menuButton.PerformClick()
        Pump()
        Return CType(frmprincial.PanelFrm.Controls(0), Form)
    End Function

    ''' <summary>A code no other test uses.</summary>
    Public Function Unique(prefix As String) As String
        Return prefix & (Date.Now.Ticks \ 10000 Mod 100000000).ToString()
    End Function

    ''' <summary>Runs handler once on the modal form of that Name when it opens.</summary>
    Public Sub OnDialog(formName As String, handler As Action(Of Form))
        Dialogs(formName) = handler
    End Sub

    Public Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Answered.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Answered.Add(f)
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                Dim want = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
                ' Mono's message box buttons carry no DialogResult of their own: they are told by their text.
                Dim buttons = f.Controls.OfType(Of Button)().ToList()
                Dim b = If(buttons.FirstOrDefault(Function(x) x.Text = want.ToString()), buttons(0))
                b.PerformClick()
            ElseIf f.Modal AndAlso Dialogs.ContainsKey(f.Name) Then
                Answered.Add(f)
                Dim h = Dialogs(f.Name)
                Dialogs.Remove(f.Name)
                ' Run after this tick, so that a message box the handler opens is answered by the next ones.
                Dim dialog = f
                f.BeginInvoke(New MethodInvoker(Sub() h(dialog)))
            ElseIf f.Modal Then
                ' A dialog the test did not expect: close it after a while so the test fails, not hangs.
                If Not Seen.ContainsKey(f) Then Seen(f) = Date.Now
                If (Date.Now - Seen(f)).TotalSeconds > 15 Then
                    Answered.Add(f)
                    Messages.Add("unexpected dialog " & f.Name)
                    f.Close()
                End If
            End If
        Next
    End Sub

    ''' <summary>Raises a control's event through its protected On... method (OnClick, OnCellClick...), so the handlers the program wires run.</summary>
    Public Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Raises the control's KeyDown, so the handler the program wires runs.</summary>
    Public Sub PressKey(c As Control, key As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>Raises the control's KeyUp, so the handler the program wires runs.</summary>
    Public Sub ReleaseKey(c As Control, Optional key As Keys = Keys.D0)
        Raise(c, "OnKeyUp", New KeyEventArgs(key))
    End Sub

    ''' <summary>Picks a day on a MonthCalendar as a click does (DateSelected).</summary>
    Public Sub PickDate(cal As MonthCalendar, d As Date)
        cal.SetDate(d)
        Raise(cal, "OnDateSelected", New DateRangeEventArgs(d, d))
    End Sub

    ''' <summary>Answers the next file dialog (Mono's has no Name): types that path as its file name, then clicks Open.</summary>
    Public Sub AnswerFileDialog(path As String)
        OnDialog("", Sub(d)
                         d.Controls.OfType(Of ComboBox)().Single(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                         d.BeginInvoke(New Action(Sub() d.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()))
                     End Sub)
    End Sub

    ''' <summary>Clicks the grid row whose first cell holds that value (CellClick).</summary>
    Public Sub ClickRow(grid As DataGridView, firstCell As String)
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = firstCell)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
    End Sub

    ''' <summary>Lets the forms handle what is queued (timers, layout, binding).</summary>
    Public Sub Pump(Optional milliseconds As Integer = 100)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub
End Module
