<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the window as the program does and reaches form1's private handlers and fields, so a
''' test goes through the same code a user's click, drop or dialog does.
''' </summary>
Module Helpers
    Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    'New form1, shown so Load runs, with the data copied beside the tests
    Function StartWindow() As form1
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim window As New form1
        'at the screen's corner, so the screenshots' areas stay on the screen however many windows came before
        window.StartPosition = FormStartPosition.Manual
        window.Location = Point.Empty
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Sub Raise(window As form1, handler As String, sender As Object, e As EventArgs)
        GetType(form1).GetMethod(handler, Flags).Invoke(window, {sender, e})
    End Sub

    Function Field(window As form1, name As String) As Object
        Return GetType(form1).GetField(name, Flags).GetValue(window)
    End Function

    Function Room(window As form1, num As Integer) As Hashtable
        Return CType(Field(window, "roomData"), Hashtable())(num)
    End Function

    'What a drag from the search list or a free list carries: the item's id
    Function Dropped(id As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(id), 0, 0, 0, DragDropEffects.All, DragDropEffects.Move)
    End Function

    'Drops each id on a room box, as the mouse does
    Sub DropOnRoom(window As form1, num As Integer, ParamArray ids() As String)
        For Each id In ids
            Raise(window, "Room_DragDrop", window.Controls("Room" & num.ToString("00")), Dropped(id))
        Next
    End Sub

    Sub Press(window As form1, name As String)
        CType(window.Controls(name), Button).PerformClick()
    End Sub

    Function Clicks(button As MouseButtons, count As Integer) As MouseEventArgs
        Return New MouseEventArgs(button, count, 5, 5, 0)
    End Function

    'A real drag with the mouse (xdotool) from a list item to the middle of target, or a click where target is the list
    Sub Drag(list As ListBox, index As Integer, target As Control)
        Dim item = list.GetItemRectangle(index)
        Dim p = list.PointToScreen(New Point(item.X + 10, item.Y + item.Height \ 2))
        Dim q = target.PointToScreen(New Point(target.Width \ 2, target.Height \ 2))
        If target Is list Then q = p
        Dim mouse = Process.Start("xdotool", String.Format("mousemove {0} {1} mousedown 1 sleep 0.3 mousemove {2} {3} sleep 0.3 mousemove {4} {5} sleep 0.3 mouseup 1", p.X, p.Y, (p.X + q.X) \ 2, (p.Y + q.Y) \ 2, q.X, q.Y))
        Dim waited = Stopwatch.StartNew()
        While Not mouse.HasExited OrElse waited.ElapsedMilliseconds < 1500
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Runs action and answers each dialog it opens as a user would: a file dialog gets path typed
    ''' into its file name box, then each dialog's OK, once. Returns the texts the dialogs held.
    ''' </summary>
    Function Answering(path As String, action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim seen As New List(Of Form), answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                'a dialog is answered at the tick after it is seen, once Mono's file list has drawn its thumbnails
                For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible AndAlso f.AcceptButton IsNot Nothing AndAlso Not answered.Contains(f)).ToList()
                    If Not seen.Contains(dialog) Then
                        seen.Add(dialog)
                        Continue For
                    End If
                    answered.Add(dialog)
                    Dim boxes = dialog.Controls.OfType(Of ComboBox).ToList()
                    If boxes.Count > 1 Then boxes(1).Text = path
                    shown.Add(String.Join(" ", dialog.GetType().GetFields(Flags).Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(dialog))))
                    CType(dialog.AcceptButton, Button).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
        End Try
        Return shown
    End Function
End Module
