''' <summary>
''' Answers, in order, the modal dialogs that the program opens. Its timer runs on the test's thread,
''' so it ticks inside each dialog's own message loop.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Private ReadOnly Steps As Queue(Of Action(Of Form))
    Private Answered As Form
    Private WithEvents Ticker As New Timer With {.Interval = 100}

    Public Sub New(ParamArray answers As Action(Of Form)())
        Steps = New Queue(Of Action(Of Form))(answers)
        Ticker.Start()
    End Sub

    Public ReadOnly Property Left As Integer
        Get
            Return Steps.Count
        End Get
    End Property

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        ' A dialog component shows the same form each time, so the last one answered is passed over
        ' only until it has been hidden.
        If Answered IsNot Nothing Then Return
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(d) d.Modal AndAlso d.Visible)
        If dialog Is Nothing OrElse Steps.Count = 0 Then Return
        Answered = dialog
        AddHandler dialog.VisibleChanged, AddressOf Dialog_VisibleChanged
        Steps.Dequeue()(dialog)
    End Sub

    Private Sub Dialog_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Answered.Visible Then Return
        RemoveHandler Answered.VisibleChanged, AddressOf Dialog_VisibleChanged
        Answered = Nothing
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
            Dim inner = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Presses the dialog's button with this caption.</summary>
    Public Shared Function Press(ByVal caption As String) As Action(Of Form)
        Return Sub(d) Find(Of Button)(d, Function(b) b.Text = caption).PerformClick()
    End Function

    ''' <summary>Types into the dialog's text box (or editable combo box), then presses the button.</summary>
    Public Shared Function Type(ByVal text As String, ByVal caption As String) As Action(Of Form)
        Return Sub(d)
                   Dim box As Control = Find(Of TextBox)(d, Function(b) True)
                   If box Is Nothing Then box = Find(Of ComboBox)(d, Function(b) b.DropDownStyle <> ComboBoxStyle.DropDownList)
                   box.Text = text
                   Press(caption)(d)
               End Sub
    End Function

    ''' <summary>Selects each item in the dialog's list that holds it, as a user's click does, then presses the button.</summary>
    Public Shared Function Pick(ByVal caption As String, ParamArray items As String()) As Action(Of Form)
        Return Sub(d)
                   For Each item In items
                       Dim list = Find(Of ListBox)(d, Function(l) l.FindStringExact(item) >= 0)
                       list.SelectedIndex = list.FindStringExact(item)
                   Next
                   Press(caption)(d)
               End Sub
    End Function

    ''' <summary>Keeps the message box's text in seen, then presses OK.</summary>
    Public Shared Function Read(ByVal seen As List(Of String)) As Action(Of Form)
        Return Sub(d)
                   seen.Add(CStr(d.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(d)))
                   Press("OK")(d)
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
