Imports System.Reflection

''' <summary>
''' Test helper: answers every modal window (message box or dialog) a screen opens while it is alive,
''' and records the caption and message of each, so a test can run a job that asks or reports.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Public Answer As DialogResult
    ''' <summary>Called with each modal form before it is answered (to fill a dialog's fields).</summary>
    Public OnDialog As Action(Of Form)
    Private ReadOnly _timer As New Timer With {.Interval = 50}

    Public Sub New(Optional answer As DialogResult = DialogResult.Yes)
        Me.Answer = answer
        AddHandler _timer.Tick, AddressOf Tick
        _timer.Start()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
            Dim msg = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Seen.Add(f.Text & If(msg Is Nothing, "", ":" & CStr(msg.GetValue(f))))
            OnDialog?.Invoke(f)
            f.DialogResult = Answer
            f.Close()
        Next
    End Sub

    ''' <summary>Lets pending window messages and timers run for a while (for work started by an event).</summary>
    Public Shared Sub Pump(Optional ms As Integer = 200)
        Dim sw = Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Every control inside c, at any depth.</summary>
    Public Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

    ''' <summary>
    ''' Types a file name into a file dialog, as a person would, and presses its Save or Open. The file name is the
    ''' dialog's editable box (the type filter is a drop-down list); with offered, only a box that offers that name.
    ''' </summary>
    Public Shared Sub TypeFileName(dlg As Form, fileName As String, Optional offered As String = Nothing)
        Dim box = AllControls(dlg).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso
            c.DropDownStyle = ComboBoxStyle.DropDown AndAlso (offered Is Nothing OrElse c.Text = offered))
        If box Is Nothing Then Return
        box.Text = fileName
        CType(dlg.AcceptButton, Button).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub

End Class
