Imports System.Reflection

''' <summary>
''' Answers the program's modal dialogs from the test: a timer running inside each modal loop notes
''' what the dialog says and closes it, so that no dialog waits for a person.
''' </summary>
Public Module Ui

    ''' <summary>What each closed dialog said: its type name, then its message text.</summary>
    Public Said As New List(Of String)
    ''' <summary>The choice given to msgbox_3 (Yes/No/Cancel question).</summary>
    Public Answer3 As DialogResult = DialogResult.No
    ''' <summary>Per form type, what to do with the dialog instead of closing it at once.</summary>
    Public Handlers As New Dictionary(Of String, Action(Of Form))
    Private WithEvents T As New Timer With {.Interval = 50, .Enabled = True}
    Private ReadOnly Answered As New HashSet(Of Form)

    Private Sub T_Tick(sender As Object, e As EventArgs) Handles T.Tick
        Answered.RemoveWhere(Function(x) Not x.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible OrElse Answered.Contains(f) Then Continue For
            Answered.Add(f)
            AddHandler f.VisibleChanged, Sub() If Not f.Visible Then Answered.Remove(f)
            Dim name As String = f.GetType().Name
            Said.Add(name & ": " & Message(f))
            If Handlers.ContainsKey(name) Then
                Dim h As Action(Of Form) = Handlers(name)
                f.BeginInvoke(Sub() h(f))
            ElseIf TypeOf f Is welnerex.msgbox_3 Then
                f.DialogResult = Answer3
            Else
                f.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Private Function Message(f As Form) As String
        If TypeOf f Is welnerex.msgbox_f Then Return CType(f, welnerex.msgbox_f).txt.Text
        If TypeOf f Is welnerex.msgbox_3 Then Return CType(f, welnerex.msgbox_3).lbl1.Text
        If TypeOf f Is welnerex.msgbox_save2 Then Return CType(f, welnerex.msgbox_save2).txt.Text
        Dim fld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If fld IsNot Nothing Then Return CStr(fld.GetValue(f))
        Return f.Text
    End Function

    ''' <summary>The last thing a dialog said, or "".</summary>
    Public Function Last() As String
        Return If(Said.Count = 0, "", Said(Said.Count - 1))
    End Function

    ''' <summary>Lets the message loop run for a while (timers, shown forms).</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim till As Date = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < till
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Raises a control's event the way the form would get it (Leave, DoubleClick ...).</summary>
    Public Sub Raise(c As Object, onName As String, Optional e As EventArgs = Nothing)
        Dim m As MethodInfo = c.GetType().GetMethod(onName, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public, Nothing, New Type() {If(e Is Nothing, GetType(EventArgs), e.GetType())}, Nothing)
        If m Is Nothing Then m = c.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).First(Function(x) x.Name = onName)
        m.Invoke(c, New Object() {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Closes every open form but the ones named, between tests.</summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Try
                f.Hide()
            Catch
            End Try
        Next
    End Sub
End Module
