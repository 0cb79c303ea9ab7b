Imports System.Reflection

''' <summary>
''' 测试用：在程序弹出模态窗体时，从计时器代为回答。
''' </summary>
Public Module Dialogs
    ''' <summary>Answer 关闭的消息框的文本。</summary>
    Public Messages As New List(Of String)
    ''' <summary>
    ''' The single polling timer: OnModal replaces it and StopAnswering disposes it.
    ''' </summary>
    Private tmr As Timer

    ''' <summary>之后每个出现的模态窗体交给 handler 处理一次。</summary>
    Public Sub OnModal(ByVal handler As Action(Of Form))
        ' The timer keeps finding a modal form on later ticks until it closes, so seen makes sure
        ' each form reaches the handler only once.
        Dim seen As New HashSet(Of Form)
        ' Only one handler is active at a time; starting a new one stops the previous one.
        StopAnswering()
        ' This WinForms timer ticks on the UI thread, which keeps pumping while ShowDialog blocks
        ' the test, so the handler runs inside the modal loop.
        tmr = New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 ' ToList takes a snapshot first, because the handler may close a
                                 ' form and change OpenForms during the loop.
                                 For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso seen.Add(x)).ToList
                                     handler(f)
                                 Next
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>
    ''' 依次回答 InputBox 与保存文件对话框（Nothing 为取消）；消息框记下文本后关闭。
    ''' </summary>
    Public Sub Answer(ByVal ParamArray answers() As String)
        Dim q As New Queue(Of String)(answers)
        Messages.Clear()
        OnModal(Sub(f)
                    ' A form with a private instance field msgbox_text is treated as a message
                    ' box: its text is recorded and it is closed without using an answer.
                    Dim fld = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If fld IsNot Nothing Then
                        Messages.Add(fld.GetValue(f))
                        f.Close()
                        Exit Sub
                    End If
                    ' Each other modal form takes the next queued answer in order. More dialogs
                    ' than answers makes Dequeue throw.
                    Dim strAnswer As String = q.Dequeue()
                    Dim box As Control = f.Controls.OfType(Of TextBox).FirstOrDefault
                    ' Without a TextBox, the form must have an editable drop-down combo; First
                    ' throws if neither exists.
                    If box Is Nothing Then box = f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                    box.Text = strAnswer
                    ' A Nothing answer presses Cancel. Otherwise the code presses OK for a text
                    ' box and Save for the combo.
                    Dim strButton As String = If(strAnswer Is Nothing, "Cancel", If(TypeOf box Is TextBox, "OK", "Save"))
                    f.Controls.OfType(Of Button).First(Function(b) b.Text = strButton).PerformClick()
                End Sub)
    End Sub

    Public Sub StopAnswering()
        If tmr IsNot Nothing Then tmr.Dispose()
        tmr = Nothing
    End Sub
End Module
