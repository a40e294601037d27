' Handles the form's drag-and-drop lists, search filters, dungeon room layout and screenshots.
' Items dragged out of searchListBox1 or a free list box carry an id string. Dropping one onto
' freeListBox1 to freeListBox3 stores the id in the matching freeList array through addListAndBox
' and shows its name. In the free boxes, a right double-click removes the entry from both the box
' and the array, so their rows stay aligned. Every change to the search text, an elemCheck box or
' a typeCheck box rebuilds the summary label and calls search with the values collected by
' checkSearchMenu. Changes to pickelBox or the scop check boxes rerun dungeonExpantion, which
' rebuilds room visibility from a base state.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes a skill slot control named editSkill&lt;row&gt;&lt;n&gt; or maoSkill&lt;n&gt; and the
    ''' value just picked for it. The picked skill's name is compared with the other slots in the
    ''' same group, and any match cancels the change, leaving both the slot text and editData
    ''' untouched. Returns 0 in every case.
    ''' </summary>
    Public Function editAddSkill(sender As Object, present As String)
        Dim addSkillOK As Boolean = True
        Select Case Microsoft.VisualBasic.Left(sender.name, 3)
            Case "edi"
                ' The character at index 10 is the second digit of the name, so for editSkill32
                ' the loop checks editSkill12, editSkill22, editSkill32 and editSkill42, skipping
                ' the sender itself.
                Dim sNum As String = sender.name.Substring(10, 1)
                For er As Integer = 0 To 3
                    Dim s As Control = Me.Controls("editSkill" & (er + 1) & sNum)
                    If s.Text <> "" And sender.name <> s.Name Then
                        ' Both sides go through catchDataFromDual with "name" and "sk", so the
                        ' slot's text and the new value are compared as skill names.
                        If catchDataFromDual(s.Text, "name", "sk") = catchDataFromDual(present, "name", "sk") Then
                            addSkillOK = False
                        End If
                    End If
                Next
            Case "mao"
                For ms As Integer = 0 To 4
                    Dim s As Control = Me.Controls("maoSkill" & (ms + 1))
                    If s.Text <> "" And sender.name <> s.Name Then
                        ' Here the slot text itself is compared with the name catchDataFromID
                        ' gives for the picked value, unlike the editSkill branch.
                        If s.Text = catchDataFromID(present, "name", True) Then
                            addSkillOK = False
                        End If
                    End If
                Next
        End Select
        If addSkillOK = True Then
            Select Case Microsoft.VisualBasic.Left(sender.name, 3)
                Case "edi"
                    ' The key uses the last two characters of the control name, so editSkill32
                    ' stores into skill32. The stored value is the id part, while the text set
                    ' below is the name part.
                    editData.Item("skill" & Microsoft.VisualBasic.Right(sender.name, 2)) = catchDataFromDual(present, "id", "sk")
                Case "mao"
                    ' Only the last character is used here, so maoSkill4 stores into maoSkill4.
                    editData.Item("maoSkill" & Microsoft.VisualBasic.Right(sender.name, 1)) = catchDataFromDual(present, "id", "sk")
            End Select
            sender.Text = catchDataFromDual(present, "name", "sk")
        End If
        Return 0
    End Function

    Private Sub searchListBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles searchListBox1.MouseDown
        Dim lst As ListBox = CType(sender, ListBox)
        ' IndexFromPoint gives -1 when the press is not over an item, and the index checks below
        ' rely on that.
        Dim index As Integer = lst.IndexFromPoint(e.X, e.Y)
        Dim list = searchList1

        If e.Button = MouseButtons.Left Then
            DebugTextBox.Text = sender.text

            If index > -1 Then
                ' Entries of searchList1 are read by their "id" key, so the box rows and
                ' searchList1 must hold the same items in the same order.
                Dim itemValue As String = list(index).Item("id")

                If itemValue <> "" Then
                    'success
                    setCaption(itemValue, 1)
                    ' DoDragDrop does not return until the drag ends. The string it carries is
                    ' what freeListBox_DragDrop reads back with GetData(String).
                    lst.DoDragDrop(itemValue, DragDropEffects.All)

                ElseIf itemValue = "" Then
                    'error
                    lst.ClearSelected()


                End If
            End If
        End If

        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.Clicks = 2 And sender.name <> "searchListBox1" Then


            If index > -1 Then
                'success
                sender.items.removeAt(index)

                For i As Integer = index To UBound(list) - 1
                    list(i) = list(i + 1)
                Next

                ReDim Preserve list(UBound(list) - 1)

            End If


        End If

    End Sub


    'Free障害物用のマウスダウン
    Private Sub freeListBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles freeListBox1.MouseDown, freeListBox2.MouseDown, freeListBox3.MouseDown, roomPool1.MouseDown
        Dim lst As ListBox = CType(sender, ListBox)
        Dim index As Integer = lst.IndexFromPoint(e.X, e.Y)
        Dim list As String() = freeList1
        ' roomPool1, and any other name not listed, falls through to freeList1.
        Select Case sender.name
            Case "freeListBox1" : list = freeList1
            Case "freeListBox2" : list = freeList2
            Case "freeListBox3" : list = freeList3
        End Select

        If e.Button = MouseButtons.Left Then
            DebugTextBox.Text = sender.text

            If index > -1 Then
                ' The value is read from the array, not the box, because the box shows names while
                ' the array holds the ids that get dragged.
                Dim itemValue As String = list(index)

                If itemValue <> "" Then
                    'success
                    setCaption(itemValue, 1)
                    lst.DoDragDrop(itemValue, DragDropEffects.All)

                ElseIf itemValue = "" Then
                    'error
                    lst.ClearSelected()

                End If
            End If
        End If

        '削除　searchListBoxは削除しないように
        If e.Button = Windows.Forms.MouseButtons.Right AndAlso e.Clicks = 2 And sender.name <> "searchListBox1" Then


            If index > -1 Then
                'success
                sender.items.removeAt(index)

                ' Shifts every later id down one slot, so array indexes keep matching the list box
                ' rows after removeAt.
                For i As Integer = index To UBound(list) - 1
                    list(i) = list(i + 1)
                Next

                ' list is the freeList array itself, which keeps its 31 slots, so the last slot is
                ' freed in place.
                list(UBound(list)) = ""

            End If


        End If

        '/*end mouse down
    End Sub

    'Freeシリーズのドロップ
    Private Sub freeListBox_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles freeListBox1.DragEnter, freeListBox2.DragEnter, freeListBox3.DragEnter
        ' Only string payloads are accepted, as a move. Anything else gets no drop effect, and
        ' DragDrop is not raised for it.
        If e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
        '/*end
    End Sub

    '条件に合致したチェックボックスの有無
    Public Function checkAnyChecked(target As String)
        ' Scans only controls placed directly on the form, not ones inside tabs or panels. A name
        ' matches when its first nine characters equal target, so a target longer than nine
        ' characters never matches. Returns True if any matching box is checked.
        Dim buf = Nothing
        Dim result As Boolean = False

        For Each buf In Me.Controls
            If Microsoft.VisualBasic.Left(buf.name, 9) = target Then
                If buf.checked = True Then
                    result = True
                End If
            End If
        Next

        Return result
    End Function

    '検索
    Private Sub searchButton_Click(sender As Object, e As EventArgs) Handles searchButton.Click
        ' Passes the search text, the checked element texts and the checked type codes, each
        ' comma-joined by checkSearchMenu.
        search(searchTextBox1.Text, checkSearchMenu("elem"), checkSearchMenu("type"))

    End Sub

    'チェックされたボックスの値を集めて返す
    Public Function checkSearchMenu(target As String)
        Dim keyValue As String = ""
        Dim conditionName As String = ""
        Dim buf = Nothing
        Dim tab = Nothing
        Dim needComma = ""


        ' Maps "elem" or "type" to a control name prefix. Any other target leaves conditionName
        ' empty, neither branch below runs, and "" is returned.
        Select Case target
            Case "elem" : conditionName = "elemCheck"

            Case "type" : conditionName = "typeCheck"
        End Select



        Select Case conditionName
            Case "typeCheck"
                'メインタブの要素を取得
                For Each buf In Me.Controls
                    If Microsoft.VisualBasic.Left(buf.name, 9) = conditionName Then
                        If buf.checked = True Then
                            If keyValue <> "" Then
                                keyValue = keyValue + ","
                            End If

                            ' The last two characters are the type code. With typeCheckrm and
                            ' typeChecksk checked, the result is "rm,sk", in the order of the
                            ' form's Controls collection.
                            keyValue = keyValue & Microsoft.VisualBasic.Right(buf.name, 2)

                        End If
                    End If
                Next

            Case "elemCheck"

                ' Element boxes sit on searchPage1 to searchPage4 inside searchTab1, not on the
                ' form, so each page's controls are walked.
                For x As Integer = 1 To 4
                    'サブタブ
                    tab = searchTab1.Controls.Item("searchPage" & x)
                    'サブタブ内の要素
                    For Each buf In tab.controls
                        If buf.name.Contains("elemCheck") Then
                            If buf.checked Then
                                ' needComma stays "," once set, so the first checked box gets no
                                ' comma and every later one does: A then B gives "A,B".
                                If keyValue <> "" Then needComma = ","

                                ' Element boxes contribute their visible Text rather than a suffix
                                ' of their name.
                                keyValue = keyValue & needComma & buf.text
                            End If
                        End If
                    Next
                Next
        End Select

        Return keyValue
    End Function

    ''' <summary>
    ''' Returns True when target is not already in list. Nothing slots are skipped, and the scan
    ''' stops at the first equal entry.
    ''' </summary>
    Public Function checkDuplicateAR(list As String(), target As String)
        Dim canAdd As Boolean = True

        For x As Integer = 0 To list.Length - 1
            Dim ar = list(x)

            If ar IsNot Nothing Then
                If ar = target Then
                    canAdd = False
                    Exit For
                End If
            End If
        Next


        Return canAdd
    End Function

    ''' <summary>
    ''' Works like checkDuplicateAR but on an array of Hashtables, matching target against the
    ''' values of each table rather than its keys.
    ''' </summary>
    Public Function checkDuplicateHS(list As Hashtable(), target As String)
        Dim canAdd As Boolean = True

        For x As Integer = 0 To list.Length - 1
            Dim hash = list(x)

            If hash IsNot Nothing Then
                If hash.ContainsValue(target) = True Then
                    canAdd = False
                    Exit For
                End If
            End If
        Next


        Return canAdd
    End Function

    Private Sub allCheckType_Click(sender As Object, e As EventArgs) Handles allCheckType.Click
        Dim buf As Object = Nothing
        ' Each box whose state actually changes raises CheckedChanged, which searchMenu_Changed
        ' handles, so search runs once per changed box.
        For Each buf In Me.Controls
            If Microsoft.VisualBasic.Left(buf.name, 9) = "typeCheck" Then
                buf.checked = sender.checked
            End If
        Next

    End Sub

    Public Function addListAndBox(list() As String, lbx As ListBox, target As String)
        ' Adds target only when no slot already holds it, placing it in the first empty slot. With
        ' no empty slot, nothing is added. Nothing slots count as empty because Visual Basic
        ' compares Nothing equal to "".
        If checkDuplicateAR(list, target) Then
            ' Filling the first gap, together with the shift-down on removal, keeps the filled
            ' slots in the same order as the box rows.
            For x As Integer = 0 To list.Length - 1
                If list(x) = "" Then
                    list(x) = target
                    ' The box shows the name catchDataFromID gives for the id, while the array
                    ' keeps the id itself.
                    lbx.Items.add(catchDataFromID(target, "name", False))
                    Exit For

                End If
            Next
        End If

        ' The same array is returned, filled in place, and the caller assigns it back.
        Return list
    End Function


    Private Sub freeListBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles freeListBox1.DragDrop, freeListBox2.DragDrop, freeListBox3.DragDrop

        ' The payload is the id string started by one of the MouseDown handlers' DoDragDrop calls.
        Dim itemText As String = e.Data.GetData(GetType(String))
        ' The last character of the box name picks the array, so freeListBox2 goes to freeList2.
        ' Nothing is removed from the source list here.
        Dim listNum As String = Microsoft.VisualBasic.Right(sender.name, 1)

        Select Case listNum
            Case "1" : freeList1 = addListAndBox(freeList1, freeListBox1, itemText)
            Case "2" : freeList2 = addListAndBox(freeList2, freeListBox2, itemText)
            Case "3" : freeList3 = addListAndBox(freeList3, freeListBox3, itemText)

        End Select

    End Sub

    Private Sub searchMenu_Changed(sender As Object, e As EventArgs) Handles elemCheck87.CheckedChanged, elemCheck92.CheckedChanged, elemCheck91.CheckedChanged, elemCheck90.CheckedChanged, elemCheck89.CheckedChanged, elemCheck88.CheckedChanged, elemCheck86.CheckedChanged, elemCheck85.CheckedChanged, elemCheck84.CheckedChanged, elemCheck83.CheckedChanged, elemCheck82.CheckedChanged, elemCheck81.CheckedChanged, elemCheck80.CheckedChanged, elemCheck79.CheckedChanged, elemCheck78.CheckedChanged, elemCheck77.CheckedChanged, elemCheck76.CheckedChanged, elemCheck75.CheckedChanged, elemCheck74.CheckedChanged, elemCheck73.CheckedChanged, elemCheck72.CheckedChanged, elemCheck71.CheckedChanged, elemCheck70.CheckedChanged, elemCheck69.CheckedChanged, elemCheck68.CheckedChanged, elemCheck67.CheckedChanged, elemCheck66.CheckedChanged, elemCheck65.CheckedChanged, elemCheck64.CheckedChanged, elemCheck63.CheckedChanged, elemCheck62.CheckedChanged, elemCheck61.CheckedChanged, elemCheck60.CheckedChanged, elemCheck59.CheckedChanged, elemCheck58.CheckedChanged, elemCheck57.CheckedChanged, elemCheck56.CheckedChanged, elemCheck55.CheckedChanged, elemCheck54.CheckedChanged, elemCheck53.CheckedChanged, elemCheck52.CheckedChanged, elemCheck51.CheckedChanged, elemCheck50.CheckedChanged, elemCheck49.CheckedChanged, elemCheck48.CheckedChanged, elemCheck47.CheckedChanged, elemCheck46.CheckedChanged, elemCheck45.CheckedChanged, elemCheck44.CheckedChanged, elemCheck43.CheckedChanged, elemCheck42.CheckedChanged, elemCheck41.CheckedChanged, elemCheck40.CheckedChanged, elemCheck39.CheckedChanged, elemCheck38.CheckedChanged, elemCheck37.CheckedChanged, elemCheck36.CheckedChanged, elemCheck35.CheckedChanged, elemCheck34.CheckedChanged, elemCheck33.CheckedChanged, elemCheck32.CheckedChanged, elemCheck31.CheckedChanged, elemCheck30.CheckedChanged, elemCheck29.CheckedChanged, elemCheck28.CheckedChanged, elemCheck27.CheckedChanged, elemCheck26.CheckedChanged, elemCheck25.CheckedChanged, elemCheck24.CheckedChanged, elemCheck23.CheckedChanged, elemCheck22.CheckedChanged, elemCheck21.CheckedChanged, elemCheck20.CheckedChanged, elemCheck19.CheckedChanged, elemCheck18.CheckedChanged, elemCheck17.CheckedChanged, elemCheck16.CheckedChanged, elemCheck15.CheckedChanged, elemCheck14.CheckedChanged, elemCheck13.CheckedChanged, elemCheck12.CheckedChanged, elemCheck11.CheckedChanged, elemCheck10.CheckedChanged, elemCheck9.CheckedChanged, elemCheck8.CheckedChanged, elemCheck7.CheckedChanged, elemCheck6.CheckedChanged, elemCheck5.CheckedChanged, elemCheck4.CheckedChanged, elemCheck3.CheckedChanged, elemCheck2.CheckedChanged, elemCheck1.CheckedChanged, typeCheckrm.CheckedChanged, typeCheckmb.CheckedChanged, typeChecksk.CheckedChanged, typeCheckeq.CheckedChanged, typeCheckac.CheckedChanged, searchTextBox1.TextChanged
        Dim labelText As String = ""

        If searchTextBox1.Text <> "" Then
            labelText = "「 " & searchTextBox1.Text & " 」"
        End If


        labelText &= checkSearchMenu("elem")
        ' With text abc and element boxes A and B checked, labelText is "「 abc 」A,B", which is
        ' shown as "「 abc 」A B" once commas become spaces.
        Me.Controls("Label14").Text = labelText.Replace(","c, " "c)

        ' checkSearchMenu("elem") is called again here, because labelText now holds the brackets
        ' and spaces and cannot be passed on.
        search(searchTextBox1.Text, checkSearchMenu("elem"), checkSearchMenu("type"))

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Unchecking each element box raises its CheckedChanged, so search reruns once for every
        ' box that was checked.
        clearTab("searchTab1")

    End Sub

    '全てのチェックボックスの解除
    Public Function clearTab(target As String)
        Dim buf = Nothing

        ' Clears every elemCheck box on searchPage1 to searchPage4 of searchTab1. Type boxes on
        ' the form keep their state.
        For x As Integer = 1 To 4
            buf = searchTab1.Controls.Item("searchPage" & x)

            For Each ch In buf.Controls
                If ch.name.Contains("elemCheck") Then
                    ch.checked = False
                End If
            Next

        Next

    End Function

    'プレースホルダ
    Private Sub editer_TextChanged(sender As Object, e As EventArgs) Handles editRoomName.TextChanged, editRoomMemo.TextChanged, editMobName1.TextChanged, editEquip1.TextChanged, editMobPur1.TextChanged, editEquipPur1.TextChanged, editSkill11.TextChanged, editSkill21.TextChanged, editSkill31.TextChanged, editSkill41.TextChanged, editSkill42.TextChanged, editSkill22.TextChanged, editSkill32.TextChanged, editSkill12.TextChanged, editEquipPur2.TextChanged, editMobPur2.TextChanged, editEquip2.TextChanged, editMobName2.TextChanged, editSkill43.TextChanged, editSkill23.TextChanged, editSkill33.TextChanged, editSkill13.TextChanged, editEquipPur3.TextChanged, editMobPur3.TextChanged, editEquip3.TextChanged, editMobName3.TextChanged, editSkill44.TextChanged, editSkill24.TextChanged, editSkill34.TextChanged, editSkill14.TextChanged, editEquipPur4.TextChanged, editMobPur4.TextChanged, editEquip4.TextChanged, editMobName4.TextChanged, editSkill45.TextChanged, editSkill25.TextChanged, editSkill35.TextChanged, editSkill15.TextChanged, editEquipPur5.TextChanged, editMobPur5.TextChanged, editEquip5.TextChanged, editMobName5.TextChanged, maoSkill4.TextChanged, maoSkill2.TextChanged, maoSkill3.TextChanged, maoSkill1.TextChanged, maoEquipPur.TextChanged, maoPur.TextChanged, maoEquip.TextChanged, maoName.TextChanged, maoSkill5.TextChanged, editAcc.TextChanged

    End Sub

    '四角検知

    Public Function dungeonExpantion()
        ' The order matters: dungeonMinimum shows the base rooms, SCOP then sets the top and
        ' bottom rows, and PICKEL hides columns last. If SCOP ran after PICKEL, rooms 01 to 03 or
        ' 25 to 27 in a hidden column would be shown again.
        PictureBox1.Visible = True
        dungeonMinimum()
        SCOP("up")
        SCOP("down")
        PICKEL(pickelBox.Text)

        PictureBox1.Visible = False
        Return 0
    End Function

    ''' <summary>
    ''' Any change to the pickelBox text or to either scop check box rebuilds the whole layout from
    ''' the base state.
    ''' </summary>
    Private Sub pickelBox_TextChanged(sender As Object, e As EventArgs) Handles pickelBox.TextChanged, scopDowner.CheckedChanged, scopUpper.CheckedChanged
        dungeonExpantion()

    End Sub

    Public Function dungeonMinimum()
        ' Codes run six per row, as PICKEL's columns show. The list covers the first and last rows
        ' in full and only the first three columns of the three middle rows.
        Dim roomlist = {"01", "02", "03", "04", "05", "06", "07", "08", "09", "13", "14", "15", "19", "20", "21", "25", "26", "27", "28", "29", "30"}
        Dim ctrl = Nothing
        For i As Integer = 0 To roomlist.Length - 1
            For Each ctrl In Me.Controls
                ' Each code scans every control on the form, matching RoomNN and RadioButtonNN by
                ' exact name. Visibility is only ever set to True here.
                If ctrl.name = "Room" & roomlist(i) Or ctrl.name = "RadioButton" & roomlist(i) Then
                    ctrl.visible = True
                End If
            Next
        Next

        Return 0
    End Function

    Public Function PICKEL(num As String)
        '選択されたボックス

        Dim columns = {{"01", "07", "13", "19", "25"},
                       {"02", "08", "14", "20", "26"},
                       {"03", "09", "15", "21", "27"}}

        Dim ctrl As Object = Nothing
        ' Room31 and RadioButton31 return to their start points on every call, so repeated changes
        ' do not keep adding 125 px.
        Room31.Location = New Point(15, 318)
        RadioButton31.Location = New Point(99, 319)

        ' An empty box or "3" keeps all three columns and returns right after that reset.
        If num = "" Or num = "3" Then
            Return 0
        Else
            ' Each pass hides one of the columns and moves Room31 and RadioButton31 125 px
            ' right: "1" hides two columns and puts Room31 at X 265, "0" hides all three at X 390.
            ' A value above 3 runs no pass; a non-numeric value makes Integer.Parse throw.
            For x As Integer = 0 To (2 - Integer.Parse(num))
                ' A negative value gives a pass with x = 3, which is outside columns and throws
                ' after the three columns are hidden.
                For i As Integer = 0 To 4
                    For Each ctrl In Me.Controls
                        If ctrl.name = "Room" & columns(x, i) Or ctrl.name = "RadioButton" & columns(x, i) Then
                            ctrl.visible = False
                        End If
                    Next
                Next
                RadioButton31.Location = New Point(RadioButton31.Location.X + 125, RadioButton31.Location.Y)
                Room31.Location = New Point(Room31.Location.X + 125, Room31.Location.Y)
            Next
            Return 0

        End If

    End Function

    Public Function SCOP(target As String)
        Dim buf = Nothing
        Dim ctrl As Object = Nothing
        Dim roomlist As String()
        Dim i As Integer = 0

        ' Any other target leaves roomlist unset, and roomlist(i) below throws a
        ' NullReferenceException.
        Select Case target
            Case "up"
                ctrl = scopUpper
                roomlist = {"01", "02", "03", "04", "05", "06"}

            Case "down"
                ctrl = scopDowner
                roomlist = {"25", "26", "27", "28", "29", "30"}

        End Select

        For i = 0 To 5
            For Each buf In Me.Controls
                If buf.name = "Room" & roomlist(i) Or buf.name = "RadioButton" & roomlist(i) Then
                    ' Each row follows its check box, shown when checked and hidden when not,
                    ' which overrides what dungeonMinimum just showed.
                    buf.visible = ctrl.checked
                End If
            Next
        Next
        Return 0
    End Function

    Private Sub roomSSButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles roomSSButton.Click
        roomSSButton.Focus()
        screenshot("Edit")

    End Sub

    Public Function screenshot(target As String)
        ' CopyFromScreen reads screen pixels inside the rectangle getRectan gives, so anything
        ' drawn there is captured, including windows on top.
        Dim rect As Rectangle = getRectan(target)

        Dim bmp As New Bitmap(rect.Width, rect.Height, System.Drawing.Imaging.PixelFormat.Format32bppArgb)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(rect.X, rect.Y, 0, 0, rect.Size, CopyPixelOperation.SourceCopy)
        End Using


        ' saveFile("ss") gives the path to write. An empty result skips saving, and the bitmap is
        ' only disposed.
        Dim savePass As String = saveFile("ss")

        If savePass <> "" Then
            Try
                ' The image is always written as BMP data whatever extension the path has. Finally
                ' disposes the bitmap even if Save throws, and the exception still reaches the
                ' caller.
                bmp.Save(savePass, System.Drawing.Imaging.ImageFormat.Bmp)
            Finally
                bmp.Dispose()
            End Try
            Return 0

        Else
            bmp.Dispose()
            Return 0
        End If

    End Function

End Class
