' Handles the dungeon editor form's screenshot regions, drag-and-drop placement of IDs into the 31
' rooms, room clearing, and committing typed editor fields, plus small save, load and clipboard
' button handlers. A string dropped on a Room control goes through addToRoom into roomData for
' that room, then outToRoom redraws it and loadEdit refreshes the editor if it is the current
' room. A typed editor field is checked, mapped by its control name to a data key and a kind,
' written to editData, then pushed back with editToData, outToRoom and loadEdit in that order.
' roomData (indexed 1 to 31), editData, maoData and nowRoomNum are shared across these methods.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class form1
    Inherits System.Windows.Forms.Form

    'SS用の座標指定
    'room = "Dun" 指定でDungeon領域
    'room = "Edit" - 現在のRoomの下部編集エリア領域
    Function getRectan(ByVal order As String)
        ' Builds a rectangle in form client coordinates for the requested region, then converts it
        ' to screen coordinates; any other order string leaves left, top, width and height at
        ' zero, so the result is an empty rectangle at the client origin.
        Dim rectP As System.Drawing.Rectangle
        Dim tmpRecP As System.Drawing.Point
        Dim tmp_SizeX, tmp_SizeY As Integer
        Dim left, top, width, height As Integer

        Select Case order
            Case "Dun"
                ' The dungeon region is anchored on Room31's location.
                tmpRecP = Room31.Location

                Dim topSpace = 0
                ' An unchecked scopUpper moves the top edge down by 120 and, through topSpace in
                ' the height, shrinks the height by the same 120.
                If Not scopUpper.Checked Then
                    topSpace = 120
                End If

                Dim bottomSpace = 0
                ' An unchecked scopDowner takes a further 120 off the height without moving the
                ' top.
                If Not scopDowner.Checked Then
                    bottomSpace = 120
                End If

                ' CInt throws if pickelBox holds text that is not numeric.
                Dim amount = CInt(pickelBox.Text)

                Dim cellWidth As Integer = 250

                ' Each step of amount below 3 removes one 250-wide cell: amount 3 gives 873,
                ' amount 2 gives 623, amount 1 gives 373.
                tmp_SizeX = 873 - ((3 - amount) * (cellWidth))
                tmp_SizeY = 320

                'SSエリア設定
                left = tmpRecP.X - 10
                top = tmpRecP.Y - 258 + topSpace
                ' Width and height are Room31's X and Y plus the size terms; with Room31 at (100,
                ' 400), amount 3 and both boxes checked, this gives width 973 and height 720.
                width = tmpRecP.X + tmp_SizeX
                height = tmpRecP.Y + tmp_SizeY - bottomSpace - topSpace

            Case "Edit"
                Dim targetcon As Control
                ' editSkill43 is only the starting value; the loop below always reassigns it.
                targetcon = Me.Controls("editSkill43")
                ' Scans editSkill45 down to editSkill41 and stops at the first visible one, so the
                ' region reaches the lowest visible skill row; if none is visible the loop ends
                ' holding editSkill41.
                For i = 5 To 1 Step -1
                    targetcon = Me.Controls("editSkill4" & i)
                    If targetcon IsNot Nothing And targetcon.Visible Then
                        Exit For
                    End If
                Next
                ' Shows which skill control set the lower-right corner.
                DebugTextBox.Text = targetcon.Name

                tmpRecP = targetcon.Location

                'SSエリア設定
                left = editRoomName.Location.X - 9
                ' Width and height run from the corner near editRoomName to the chosen skill box
                ' plus a margin; with editRoomName at (20, 30) and the skill box at (300, 500),
                ' left is 11, top is 8, width 399 and height 522.
                top = editRoomName.Location.Y - 22
                width = tmpRecP.X - left + 110
                height = tmpRecP.Y - top + 30

            Case Else

        End Select

        ' RectangleToScreen turns the client-relative rectangle into screen coordinates so a
        ' caller can capture that screen area.
        rectP = Me.RectangleToScreen(New Rectangle(left, top, width, height))

        Return rectP
    End Function

    Private Sub dunSSButton_Click(sender As Object, e As EventArgs) Handles dunSSButton.Click
        roomSSButton.Focus()
        screenshot("Dun")
    End Sub

    Private Sub openSSfolderButton_Click(sender As Object, e As EventArgs) Handles openSSfolderButton.Click
        ' GetFullPath resolves saveDir against the current working directory before the shell
        ' opens it.
        Process.Start(System.IO.Path.GetFullPath(saveDir))
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        saveEdit()
    End Sub


    'add to caption
    Function setCaption(target As String, targetNum As String)
        ' Looks up the "caption" field for the target ID; the function always returns 0.
        selectedCaption1.Text = catchDataFromID(target, "caption", False)
        Return 0
    End Function

    Private Sub testButton_Click(sender As Object, e As EventArgs) Handles testButton.Click
        DebugTextBox.Text = saveFile("file")
    End Sub

    Private Sub saveQRButton_Click(sender As Object, e As EventArgs) Handles saveQRButton.Click
        saveEncode(saveFile("file"))
    End Sub

    Private Sub loadQRButton_Click(sender As Object, e As EventArgs) Handles loadQRButton.Click
        Dim targetFile As String = openFile()
        ' openFile returns an empty string when nothing was chosen, and loading is then skipped.
        If targetFile = "" Then
            Return
        End If
        loadFile(targetFile)
    End Sub

    Private Sub loadTXButton_Click(sender As Object, e As EventArgs) Handles loadTXButton.Click
        ' Loads from the code text in saveTextBox instead of from a file.
        loadFile(saveTextBox.Text)
    End Sub

    ''' <summary>
    ''' target is "all", "31" or a room number as text; every branch ends by reloading the editor
    ''' for the current room.
    ''' </summary>
    Function clearRoom(target As String)
        Select Case target
            Case "all"
                ' Every room, room 31 included, gets a fresh Hashtable and is redrawn, so room
                ' 31's name and the 魔王 names are written back afterwards and room 31 is drawn a
                ' second time.
                For i = 1 To 31
                    roomData(i) = New Hashtable
                    outToRoom(i)
                Next
                roomData(31)("roomName") = "魔王部屋"
                maoData("maoName") = "魔王"
                editData("maoName") = "魔王"
                outToRoom(31)

            ' Room 31 keeps its Hashtable and other entries; only its room name and the 魔王 names
            ' are reset.
            Case "31"
                roomData(31)("roomName") = "魔王部屋"
                maoData("maoName") = "魔王"
                editData("maoName") = "魔王"
                outToRoom(31)

            Case Else
                ' CInt throws if target is not numeric.
                roomData(CInt(target)) = New Hashtable
                outToRoom(target)

        End Select

        ' Runs whichever room was cleared, so the editor always matches the current room's data.
        loadEdit(nowRoomNum)
        Return 0
    End Function
    Private Sub RadioButton_MouseDown(sender As Object, e As MouseEventArgs) Handles _
    RadioButton01.MouseDown, RadioButton02.MouseDown, RadioButton03.MouseDown, RadioButton04.MouseDown, RadioButton05.MouseDown,
    RadioButton06.MouseDown, RadioButton07.MouseDown, RadioButton08.MouseDown, RadioButton09.MouseDown, RadioButton10.MouseDown, RadioButton11.MouseDown,
    RadioButton12.MouseDown, RadioButton13.MouseDown, RadioButton14.MouseDown, RadioButton15.MouseDown, RadioButton16.MouseDown, RadioButton17.MouseDown,
    RadioButton18.MouseDown, RadioButton19.MouseDown, RadioButton20.MouseDown, RadioButton21.MouseDown, RadioButton22.MouseDown, RadioButton23.MouseDown,
    RadioButton24.MouseDown, RadioButton25.MouseDown, RadioButton26.MouseDown, RadioButton27.MouseDown, RadioButton28.MouseDown, RadioButton29.MouseDown,
    RadioButton30.MouseDown, RadioButton31.MouseDown

        ' A right-button double click clears the room whose number is the radio button's Text.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.Clicks = 2 Then
                clearRoom(sender.text)
            End If
        End If
    End Sub
    Private Sub dropTarget_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        Room01.DragEnter, Room02.DragEnter, Room03.DragEnter, Room04.DragEnter, Room05.DragEnter, Room06.DragEnter, Room07.DragEnter,
        Room08.DragEnter, Room09.DragEnter, Room10.DragEnter, Room11.DragEnter, Room12.DragEnter, Room13.DragEnter, Room14.DragEnter,
        Room15.DragEnter, Room16.DragEnter, Room17.DragEnter, Room18.DragEnter, Room19.DragEnter, Room20.DragEnter, Room21.DragEnter,
        Room22.DragEnter, Room23.DragEnter, Room24.DragEnter, Room25.DragEnter, Room26.DragEnter, Room27.DragEnter, Room28.DragEnter,
        Room29.DragEnter, Room30.DragEnter, Room31.DragEnter,
        editRoomName.DragEnter, editMobName1.DragEnter, editEquip1.DragEnter, editMobPur1.DragEnter, editEquipPur1.DragEnter,
        editSkill11.DragEnter, editSkill31.DragEnter, editSkill21.DragEnter, editSkill41.DragEnter,
        editSkill42.DragEnter, editSkill22.DragEnter, editSkill32.DragEnter, editSkill12.DragEnter,
        editEquipPur2.DragEnter, editMobPur2.DragEnter, editEquip2.DragEnter, editMobName2.DragEnter,
        editSkill43.DragEnter, editSkill23.DragEnter, editSkill33.DragEnter, editSkill13.DragEnter,
        editEquipPur3.DragEnter, editMobPur3.DragEnter, editEquip3.DragEnter, editMobName3.DragEnter,
        editRoomMemo.DragEnter, editSkill44.DragEnter, editSkill24.DragEnter, editSkill34.DragEnter,
        editSkill14.DragEnter, editEquipPur4.DragEnter, editMobPur4.DragEnter, editEquip4.DragEnter, editMobName4.DragEnter,
        editSkill45.DragEnter, editSkill25.DragEnter, editSkill35.DragEnter, editSkill15.DragEnter,
        editEquipPur5.DragEnter, editMobPur5.DragEnter, editEquip5.DragEnter, editMobName5.DragEnter,
        maoSkill4.DragEnter, maoSkill2.DragEnter, maoSkill3.DragEnter, maoSkill1.DragEnter,
        maoEquipPur.DragEnter, maoPur.DragEnter, maoEquip.DragEnter, maoName.DragEnter, maoSkill5.DragEnter,
        editAcc.DragEnter

        ' Only string payloads are accepted; anything else shows the no-drop cursor.
        If e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub Room_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles _
        Room01.DragDrop, Room02.DragDrop, Room03.DragDrop, Room04.DragDrop, Room05.DragDrop, Room06.DragDrop, Room07.DragDrop,
        Room08.DragDrop, Room09.DragDrop, Room10.DragDrop, Room11.DragDrop, Room12.DragDrop, Room13.DragDrop, Room14.DragDrop, Room15.DragDrop, Room16.DragDrop, Room17.DragDrop,
        Room18.DragDrop, Room19.DragDrop, Room20.DragDrop, Room21.DragDrop, Room22.DragDrop, Room23.DragDrop, Room24.DragDrop, Room25.DragDrop, Room26.DragDrop, Room27.DragDrop,
        Room28.DragDrop, Room29.DragDrop, Room30.DragDrop, Room31.DragDrop

        ' The dropped string is an ID whose first two characters pick the slot kind in addToRoom.
        Dim clickedData As String = e.Data.GetData(GetType(String))
        ' The room number comes from the control name's last two characters, e.g. Room07 gives
        ' "07" and then 7.
        Dim num As String = Strings.Right(sender.name, 2)
        addToRoom(clickedData, CInt(num))

        outToRoom(num)
        ' The editor is reloaded only when the drop target is the room being edited.
        If nowRoomNum = num Then
            loadEdit(num)
        End If
    End Sub
    ''' <summary>
    ''' Places one ID in the room by its two-letter prefix; other prefixes change nothing, and the
    ''' function always returns 0.
    ''' </summary>
    Function addToRoom(targetText As String, num As Integer)
        Dim prefix As String = Strings.Left(targetText, 2)
        ' checkRoomType gives the room's slot count as text; minus one is the last zero-based
        ' slot, e.g. "3" makes the loops visit slots 1 to 3. Integer.Parse throws on non-numeric
        ' text.
        Dim insert_num As Integer = Integer.Parse(checkRoomType(roomData(num)("roomName"), "num")) - 1
        Dim i As Integer

        Select Case prefix
            Case "mb"
                ' Fills the first empty mob name; a slot whose name is set but whose equip is
                ' empty takes the ID as mobEquip instead. If every visited slot is full, nothing
                ' changes.
                For i = 0 To insert_num
                    If roomData(num)("mobName" & i + 1) Is Nothing Or roomData(num)("mobName" & i + 1) = "" Then
                        roomData(num)("mobName" & i + 1) = targetText
                        Exit For
                    ElseIf roomData(num)("mobEquip" & i + 1) Is Nothing Or roomData(num)("mobEquip" & i + 1) = "" Then
                        roomData(num)("mobEquip" & i + 1) = targetText
                        Exit For
                    End If
                Next
            Case "eq"
                ' Fills the first empty equip slot within the room's slot count.
                For i = 0 To insert_num
                    If roomData(num)("mobEquip" & i + 1) Is Nothing Or roomData(num)("mobEquip" & i + 1) = "" Then
                        roomData(num)("mobEquip" & i + 1) = targetText
                        Exit For
                    End If
                Next
            Case "rm"
                ' The 魔王部屋 room name is never replaced by a dropped room ID.
                If roomData(num)("roomName") <> "魔王部屋" Then
                    roomData(num)("roomName") = targetText
                End If
            Case "ac"
                ' An accessory is stored only when checkAccMatch accepts it for the room's current
                ' name.
                If checkAccMatch(roomData(num)("roomName"), targetText) Then
                    roomData(num)("accName") = targetText
                End If
        End Select

        Return 0
    End Function
    Private Sub editDataBaseButton_Click(sender As Object, e As EventArgs) Handles editDataBaseButton.Click
        ' form2 opens modeless with this form as its owner.
        Dim form As New form2()
        form.Owner = Me
        form.Show()
    End Sub

    ''' <summary>
    ''' sender is late-bound; its name selects both the data key and the kind of value.
    ''' </summary>
    Function updateEditDataFromEditor(sender) As Object
        Dim ind As String = getIndexFromEditer(sender.name)
        Dim typ As String = getTypeFromEditer(sender.name)

        ' Rejects a comma, "$", "_" or more than 25 characters with a message and leaves all data
        ' untouched.
        If checkNGchar(sender.text) = False Or sender.text.length > 25 Then
            MsgBox("[ ,(カンマ)] [ _(アンダーバー)] [ $(ドル)]は使用できません。また、最大入力文字数は25文字です")
            Return 0
        End If

        ' Room, accessory, mob and equip text is turned into an ID by catchDataFromDual, skills go
        ' through editAddSkill, and anything else (purposes, memo) is stored as typed.
        Select Case typ
            Case "rm"
                editData(ind) = catchDataFromDual(sender.text, "id", typ)

            Case "ac", "mb", "eq"
                editData(ind) = catchDataFromDual(sender.text, "id", typ)

            Case "sk"
                editAddSkill(sender, catchDataFromDual(sender.text, "id", "sk"))
            Case Else
                editData(ind) = sender.text
        End Select
        ' editData is written into the room data before the redraw, and the editor is reloaded
        ' last so it shows the stored values.
        editToData(nowRoomNum)
        outToRoom(nowRoomNum)
        loadEdit(nowRoomNum)

        Return 0
    End Function
    Private Sub captionCheck_CheckedChanged(sender As Object, e As EventArgs) Handles captionCheck.CheckedChanged
        ' The caption box is hidden and disabled together, following the checkbox.
        selectedCaption1.Enabled = sender.checked
        selectedCaption1.Visible = sender.checked
    End Sub

    Private Sub codeClearButton_Click(sender As Object, e As EventArgs) Handles codeClearButton.Click
        saveTextBox.Text = ""
    End Sub

    Private Sub codeCopyButton_Click(sender As Object, e As EventArgs) Handles codeCopyButton.Click
        Clipboard.SetText(saveTextBox.Text)
        ' Focus and select-all leave the copied code highlighted in the box.
        saveTextBox.Focus()
        saveTextBox.SelectAll()
    End Sub

    Private Sub saveTXButton_Click(sender As Object, e As EventArgs)
        saveEncode("text")
    End Sub

    Private Sub saveTextBox_KeyDown(sender As Object, e As KeyEventArgs) Handles saveTextBox.KeyDown
        ' Suppressing Enter keeps the key press from reaching the text box.
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub searchTextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles searchTextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub resetButton_MouseDown(sender As Object, e As MouseEventArgs) Handles resetButton.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If e.Clicks = 2 Then
                clearRoom("all")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving any editor field commits its text.
    ''' </summary>
    Private Sub editer_Leave(sender As Object, e As EventArgs) Handles _
        editRoomName.Leave, editMobName1.Leave, editEquip1.Leave, editMobPur1.Leave, editEquipPur1.Leave,
        editSkill11.Leave, editSkill31.Leave, editSkill21.Leave, editSkill41.Leave,
        editSkill42.Leave, editSkill22.Leave, editSkill32.Leave, editSkill12.Leave,
        editEquipPur2.Leave, editMobPur2.Leave, editEquip2.Leave, editMobName2.Leave,
        editSkill43.Leave, editSkill23.Leave, editSkill33.Leave, editSkill13.Leave,
        editEquipPur3.Leave, editMobPur3.Leave, editEquip3.Leave, editMobName3.Leave,
        editRoomMemo.Leave, editSkill44.Leave, editSkill24.Leave, editSkill34.Leave,
        editSkill14.Leave, editEquipPur4.Leave, editMobPur4.Leave, editEquip4.Leave, editMobName4.Leave,
        editSkill45.Leave, editSkill25.Leave, editSkill35.Leave, editSkill15.Leave,
        editEquipPur5.Leave, editMobPur5.Leave, editEquip5.Leave, editMobName5.Leave,
        maoSkill4.Leave, maoSkill2.Leave, maoSkill3.Leave, maoSkill1.Leave,
        maoEquipPur.Leave, maoPur.Leave, maoEquip.Leave, maoName.Leave, maoSkill5.Leave,
        editAcc.Leave
        updateEditDataFromEditor(sender)

    End Sub

    Private Sub editer_KeyDown(sender As Object, e As KeyEventArgs) Handles _
        editRoomName.KeyDown, editMobName1.KeyDown, editEquip1.KeyDown, editMobPur1.KeyDown, editEquipPur1.KeyDown,
        editSkill11.KeyDown, editSkill31.KeyDown, editSkill21.KeyDown, editSkill41.KeyDown,
        editSkill42.KeyDown, editSkill22.KeyDown, editSkill32.KeyDown, editSkill12.KeyDown,
        editEquipPur2.KeyDown, editMobPur2.KeyDown, editEquip2.KeyDown, editMobName2.KeyDown,
        editSkill43.KeyDown, editSkill23.KeyDown, editSkill33.KeyDown, editSkill13.KeyDown,
        editEquipPur3.KeyDown, editMobPur3.KeyDown, editEquip3.KeyDown, editMobName3.KeyDown,
        editRoomMemo.KeyDown, editSkill44.KeyDown, editSkill24.KeyDown, editSkill34.KeyDown,
        editSkill14.KeyDown, editEquipPur4.KeyDown, editMobPur4.KeyDown, editEquip4.KeyDown, editMobName4.KeyDown,
        editSkill45.KeyDown, editSkill25.KeyDown, editSkill35.KeyDown, editSkill15.KeyDown,
        editEquipPur5.KeyDown, editMobPur5.KeyDown, editEquip5.KeyDown, editMobName5.KeyDown,
        maoSkill4.KeyDown, maoSkill2.KeyDown, maoSkill3.KeyDown, maoSkill1.KeyDown,
        maoEquipPur.KeyDown, maoPur.KeyDown, maoEquip.KeyDown, maoName.KeyDown, maoSkill5.KeyDown,
        editAcc.KeyDown

        ' Enter commits the field at once and is suppressed so the text box never receives it.
        If e.KeyData = Keys.Enter Then
            updateEditDataFromEditor(sender)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Order matters: "RoomName" is tested first, and editEquipPur also contains "editEquip", hence
    ''' the Pur exclusion. editMobPur, editEquipPur, editRoomMemo, maoPur and maoEquipPur match
    ''' nothing and return "", so their text is stored raw.
    ''' </summary>
    Function getTypeFromEditer(target As String)
        Dim res As String = ""

        If target.Contains("RoomName") Then
            res = "rm"
        ElseIf target.Contains("editAcc") Then
            res = "ac"
        ElseIf target.Contains("editMobName") Or target.Contains("maoName") Then
            res = "mb"
        ElseIf (target.Contains("editEquip") Or target.Contains("maoEquip")) And
                Not target.Contains("Pur") Then
            res = "eq"
        ElseIf target.Contains("editSkill") Or target.Contains("maoSkill") Then
            res = "sk"
        End If
        Return res
    End Function
    ''' <summary>
    ''' Slot keys take the control name's last character, while skills take the last two, e.g.
    ''' editSkill32 gives "skill32" and editEquipPur5 gives "equipPur5". Any other control
    ''' containing "mao" uses its own name as the key.
    ''' </summary>
    Function getIndexFromEditer(target As String)
        Dim res As String = ""

        If target.Contains("RoomName") Then
            res = "roomName"
        ElseIf target.Contains("editAcc") Then
            res = "accName"
        ElseIf target.Contains("editMobName") Then
            res = "mobName" & Strings.Right(target, 1)
        ElseIf target.Contains("editEquip") And Not target.Contains("Pur") Then
            res = "mobEquip" & Strings.Right(target, 1)
        ElseIf target.Contains("editMobPur") Then
            res = "mobPur" & Strings.Right(target, 1)
        ElseIf target.Contains("editEquipPur") Then
            res = "equipPur" & Strings.Right(target, 1)
        ElseIf target.Contains("editSkill") Then
            res = "skill" & Strings.Right(target, 2)
        ElseIf target.Contains("editRoomMemo") Then
            res = "roomMemo"
        ElseIf target.Contains("mao") Then
            res = target
        End If
        Return res
    End Function
    Function checkNGchar(target As String)
        Dim ngChars As Char() = {","c, "$"c, "_"c}

        ' Returns False at the first forbidden character found and True when none is present.
        For i = 0 To ngChars.Length - 1
            If target.Contains(ngChars(i)) Then
                Return False
            End If
        Next
        Return True
    End Function
    Private Sub roomPool1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles roomPool1.MouseUp

        Dim lb As ListBox = DirectCast(sender, ListBox)
        ' IndexFromPoint returns -1 when no item lies under the cursor.
        Dim index As Integer = lb.IndexFromPoint(e.X, e.Y)
        Dim keySt As String
        'カーソル位置にアイテムが存在する場合は -1以外が返る
        If index > -1 Then

            keySt = lb.Items(index)

            ' An item whose text is empty cannot stay selected; clicking it clears the selection.
            If keySt = "" Then
                lb.ClearSelected()
            End If

        End If
    End Sub
End Class
