' Loads one room's stored record into the edit controls, writes edits back, and renders the room's
' summary text box. Selecting a room (radio click or room double-click) sets nowRoomNum and
' nowRoomBox and calls loadEdit, which fills both the edit controls and editData from roomData. A
' drag-drop onto an edit control updates editData; then editToData commits editData into roomData
' (and into maoData for room "31"), loadEdit refreshes the controls, and outToRoom rebuilds that
' room's text. Items travel as ID strings whose first two characters name their category, such as
' "rm", "ac", "mb", "eq" or "sk", and display names are looked up from those IDs.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the Room control of the currently selected room; both selection handlers set it
    ''' together with nowRoomNum.
    ''' </summary>
    Dim nowRoomBox As Object

    Function catchDataFromDual(target As String, index As String, type As String) As Object
        ' Turns target into an ID of category type through catchDataFromNAME, then reads field
        ' index of that ID through catchDataFromID.
        Return catchDataFromID(catchDataFromNAME(target, "id", type), index, True)

    End Function
    ''' <summary>
    ''' Fills the room, accessory, memo and mob fields from roomData(roomNum), keeping editData in
    ''' step with the controls: editData receives IDs and the controls receive display names.
    ''' </summary>
    Function loadEdit(roomNum As String) As Object
        'Roomへのデータ取得
        editData.Item("roomName") = catchDataFromDual(roomData(roomNum).Item("roomName"), "id", "rm")
        editRoomName.Text = catchDataFromID(roomData(roomNum).Item("roomName"), "name", True)
        ' The room's type goes to chengeRoomType before the mob slots are filled.
        chengeRoomType(catchDataFromDual(roomData(roomNum).Item("roomName"), "type", "rm"))

        'AccRoomへのデータ取得
        editData.Item("accName") = catchDataFromDual(roomData(roomNum).Item("accName"), "id", "ac")
        editAcc.Text = catchDataFromID(roomData(roomNum).Item("accName"), "name", True)

        'roomMemoへのデータ取得
        editData.Item("roomMemo") = roomData(roomNum).Item("roomMemo")
        ' The memo is copied as is, with no ID lookup.
        editRoomMemo.Text = roomData(roomNum).Item("roomMemo")
        'mobNameへのデータ取得読み込み
        '部屋からMobのEditへデータテーブルのデータを転送
        loadEditToMob(roomNum, "mb")


        ' Calling Contains on Nothing would throw, so mao fields load only when the room name is
        ' set and contains "魔王部屋".
        If Not roomData(roomNum).Item("roomName") Is Nothing Then
            If roomData(roomNum).Item("roomName").contains("魔王部屋") Then
                loadEditToMob(roomNum, "mao")

            End If
        End If


        Return 0
    End Function
    ''' <summary>
    ''' order "mb" fills the five mob slots and "mao" fills the mao controls from maoData; any other
    ''' order does nothing and returns 0.
    ''' </summary>
    Function loadEditToMob(roomNum As String, order As String) As Object

        Select Case order
                '部屋からMobのEditへデータテーブルのデータを転送
            Case "mb"
                ' Skips the first two entries and the last one. Control names come from
                ' editDataTableTextBox at the same index as the editDataTable key, so the two
                ' arrays are read in parallel. A slot number from 1 to 5 is appended to both, e.g.
                ' slot 3 turns "editMobName" into "editMobName3".
                For i As Integer = 2 To editDataTable.Length - 2
                    Dim control As Object
                    For mobNum As Integer = 1 To 5
                        control = Me.Controls(editDataTableTextBox(i) & mobNum)
                        control.text = catchDataFromID(roomData(roomNum).Item(editDataTable(i) & mobNum), "name", True)
                        editData.Item(editDataTable(i) & mobNum) = roomData(roomNum).Item(editDataTable(i) & mobNum)

                    Next mobNum
                Next i
                Return 0

                '魔王テキストのデータ読み込み
            Case "mao"
                For i As Integer = 0 To editMaoTable.Length - 1
                    ' maoName is free text, so it is shown raw; the other mao fields hold IDs and
                    ' are shown by name.
                    If editMaoTable(i) = "maoName" Then

                        Me.Controls(editMaoTable(i)).Text = maoData.Item(editMaoTable(i))

                    Else

                        Me.Controls(editMaoTable(i)).Text = catchDataFromID(maoData.Item(editMaoTable(i)), "name", True)

                    End If

                Next i

                Return 0
        End Select

        Return 0
    End Function
    ''' <summary>
    ''' Commits editData and the memo text box into roomData(roomNum), the inverse of loadEdit.
    ''' </summary>
    Function editToData(roomNum As String) As Object

        'Roomへのデータ取得
        roomData(roomNum).Item("roomName") = catchDataFromDual(editData.Item("roomName"), "id", "rm")

        'roomMemoへのデータ取得
        roomData(roomNum).Item("roomMemo") = editRoomMemo.Text

        ' The accessory is written only when checkAccMatch accepts it for the room. Otherwise
        ' roomData keeps its previous accessory, even though editData holds the dropped one.
        If checkAccMatch(roomData(roomNum).Item("roomName"), catchDataFromDual(editData.Item("accName"), "id", "ac")) Then
            roomData(roomNum).Item("accName") = catchDataFromDual(editData.Item("accName"), "id", "ac")

        End If

        '魔王用特殊処理
        If roomNum = "31" Then
            ' Only room "31" copies the mao fields. The keys come from editMaoTable and are copied
            ' straight from editData, with no ID resolution.
            For i As Integer = 0 To editMaoTable.Length - 1
                maoData.Item(editMaoTable(i)) = editData.Item(editMaoTable(i))
            Next i

        End If
        'mob用処理
            For mobNum As Integer = 1 To 5
                Dim checkTextStr As String
                ' Each lookup takes its category from the stored value's first two characters, so
                ' "eq…" resolves as "eq". The bounds here use editDataTableTextBox.Length, while
                ' loadEditToMob uses editDataTable.Length.
                For Index As Integer = 2 To editDataTableTextBox.Length - 2

                    checkTextStr = editData.Item(editDataTable(Index) & mobNum)
                    roomData(roomNum).Item(editDataTable(Index) & mobNum) = catchDataFromDual(checkTextStr, "id", Strings.Left(checkTextStr, 2))

                Next Index
            Next mobNum
        Return 0
    End Function
    ''' <summary>
    ''' Returns True when the accessory type contains "汎用" or the room type contains the accessory
    ''' type, and False otherwise. A missing type becomes "" first. Because Contains("") is True, an
    ''' accessory with no type matches any room with a non-empty type, while a room with an empty
    ''' type accepts only "汎用" accessories.
    ''' </summary>
    Function checkAccMatch(targetRoom As String, targetAcc As String) As Boolean
        checkAccMatch = False

        Dim roomType As String = catchDataFromID(targetRoom, "type", True)
        Dim AccType As String = catchDataFromID(targetAcc, "type", True)


        ' Writes both items' names and types to debugTextBox2 on every call, passing False where
        ' the checks pass True.
        debugTextBox2.Text = "Room = " & catchDataFromID(targetRoom, "name", False) & " type = " & catchDataFromID(targetRoom, "type", False)
        debugTextBox2.Text = debugTextBox2.Text & "Acc = " & catchDataFromID(targetAcc, "name", False) & " type = " & catchDataFromID(targetAcc, "type", False)

        If AccType Is Nothing Then
            AccType = ""
        End If
        If roomType Is Nothing Then
            roomType = ""
        End If

        If AccType <> "" Then
            If AccType.Contains("汎用") Then
                checkAccMatch = True
                Exit Function
            End If

        End If

        If roomType <> "" Then
            If roomType.Contains(AccType) Then
                checkAccMatch = True
                Exit Function
            End If
        End If

    End Function

    ''' <summary>
    ''' "all" clears the room name, the accessory and the five mob rows, but not the memo or the mao
    ''' controls. Any other value names one control to clear, and is ignored when no control has
    ''' that name.
    ''' </summary>
    Function clearEdit(order As String) As Object
        Dim control As Object

        Select Case order
            Case "all"
                Me.Controls("editRoomName").Text = ""
                Me.Controls("editAcc").Text = ""
                ' mobNum runs 0 to 4 and is shifted by one to match control suffixes 1 to 5.
                For mobNum As Integer = 0 To 4
                    For col As Integer = 2 To editDataTableTextBox.Length - 2
                        control = Me.Controls(editDataTableTextBox(col) & mobNum + 1)
                        control.Text = ""

                    Next col
                Next mobNum
            Case Else
                control = Me.Controls(order)
                If control IsNot Nothing Then
                    control.text = ""
                End If
        End Select


        Return 0
    End Function
    ''' <summary>
    ''' Builds Room## text from roomData: a title line, an accessory line, a mao line for the mao
    ''' room, one line per filled mob slot, a blank line, then the memo.
    ''' </summary>
    Function outToRoom(roomNum As String) As Object
        Dim roomText As String = ""
        Dim addCheck As Boolean = False
        Dim maxMobNum As Integer
        Dim control As Object

        If roomData(roomNum).Item("roomName") <> "" Then
            roomText = roomText & "【" & catchDataFromID(roomData(roomNum).Item("roomName"), "name", True) & "】" & vbCrLf
        Else
            ' Placeholder title used when no room is set.
            roomText = roomText & "【 -- 】" & vbCrLf
        End If

        If roomData(roomNum).Item("accName") <> "" Then
            ' The accessory appears only when checkAccMatch passes; the "(+" is left unclosed and
            ' the line ends right after it.
            If checkAccMatch(roomData(roomNum).Item("roomName"), roomData(roomNum).Item("accName")) Then
                roomText = roomText & "  (+" & catchDataFromID(roomData(roomNum).Item("accName"), "name", True)
            End If
        End If
        roomText = roomText & vbCrLf


        ' This uses exact equality, whereas loadEdit uses Contains for the same name.
        If roomData(roomNum).Item("roomName") = "魔王部屋" Then

            If maoData.Item("maoName") <> "" Then
                roomText = roomText & maoData.Item("maoName")
                addCheck = True
            End If

            If maoData.Item("maoEquip") <> "" Then
                roomText = roomText & "(+" & catchDataFromID(maoData.Item("maoEquip"), "name", True)
                addCheck = True
            End If

            ' addCheck ends the line only if something was written on it, then resets so the mob
            ' loop can reuse it.
            If addCheck = True Then
                roomText = roomText & vbCrLf
                addCheck = False
            End If

        End If

        ' A missing room name becomes "" before the type lookup and the empty-name test below.
        If roomData(roomNum).Item("roomName") Is Nothing Then
            roomData(roomNum).Item("roomName") = ""
        End If
        'FIx ジュニア対応
        If catchDataFromID(roomData(roomNum).Item("roomName"), "type", True).ToString.Contains("部屋") Or
           roomData(roomNum).Item("roomName") = "" Then
            ' The slot count comes from checkRoomType(...,"num"); "3" gives maxMobNum 2 and slots
            ' 1 to 3. A room whose type lacks "部屋" shows no mob lines, unless its name is empty.
            maxMobNum = Integer.Parse(checkRoomType(roomData(roomNum).Item("roomName"), "num")) - 1
            For mobNum As Integer = 0 To maxMobNum

                If roomData(roomNum).Item("mobName" & mobNum + 1) <> "" Then
                    roomText = roomText & catchDataFromID(roomData(roomNum).Item("mobName" & mobNum + 1), "name", True)
                    addCheck = True
                End If

                If roomData(roomNum).Item("mobEquip" & mobNum + 1) <> "" Then
                    roomText = roomText & "(+" & catchDataFromID(roomData(roomNum).Item("mobEquip" & mobNum + 1), "name", True)
                    addCheck = True
                End If


                If addCheck = True Then
                    roomText = roomText & vbCrLf
                    addCheck = False
                End If
            Next mobNum
        End If

        roomText = roomText & vbCrLf & roomData(roomNum).Item("roomMemo")

        ' PadLeft turns "5" into "Room05", matching the handled names Room01 to Room31.
        control = Me.Controls("Room" & roomNum.PadLeft(2, "0"c))
        control.text = roomText

        Return 0
    End Function
    ''' <summary>
    ''' For "mbTomob", expands each comma-separated category code and keeps unknown parts unchanged:
    ''' "mb,eq,xx" becomes "mob,equip,xx". Any other order returns "".
    ''' </summary>
    Function myTrancelate(target As String, order As String) As Object
        Dim i As Integer
        Dim newTarget As String = ""
        Select Case order
            Case "mbTomob"
                Dim array() As String
                array = target.Split(","c)
                For i = 0 To array.Length - 1
                    ' A comma goes before every element except the first, so the output keeps the
                    ' input's element count.
                    If newTarget <> "" Then
                        newTarget = newTarget & ","
                    End If
                    Select Case array(i)
                        Case "mb"
                            array(i) = "mob"
                        Case "rm"
                            array(i) = "room"
                        Case "eq"
                            array(i) = "equip"
                        Case "ac"
                            array(i) = "acc"
                        Case "sk"
                            array(i) = "skill"
                    End Select
                    newTarget = newTarget & array(i)
                Next i
        End Select

        Return newTarget
    End Function
    Private Sub RadioButton_Click(sender As Object, e As EventArgs) Handles RadioButton01.Click, RadioButton02.Click, RadioButton03.Click, RadioButton04.Click, RadioButton05.Click, _
        RadioButton06.Click, RadioButton07.Click, RadioButton08.Click, RadioButton09.Click, RadioButton10.Click, _
        RadioButton11.Click, RadioButton12.Click, RadioButton13.Click, RadioButton14.Click, RadioButton15.Click, _
        RadioButton16.Click, RadioButton17.Click, RadioButton18.Click, RadioButton19.Click, RadioButton20.Click, _
        RadioButton21.Click, RadioButton22.Click, RadioButton23.Click, RadioButton24.Click, RadioButton25.Click, _
        RadioButton26.Click, RadioButton27.Click, RadioButton28.Click, RadioButton29.Click, RadioButton30.Click, _
        RadioButton31.Click
        Dim roomNum As String
        ' The last two characters of the sender's name give the room, e.g. "RadioButton07" gives
        ' "07".
        roomNum = Strings.Right(sender.name, 2)
        nowRoomBox = Me.Controls("Room" & roomNum)
        nowRoomNum = roomNum
        ' The click path clears the edit controls before loading; the double-click path does not.
        clearEdit("all")
        loadEdit(roomNum)
        inputProperty(roomNum)

    End Sub
    ''' <summary>
    ''' Double-clicking a room box checks its matching radio button so the two agree, then loads the
    ''' room without clearing first.
    ''' </summary>
    Private Sub Room_DoubleClick(sender As Object, e As EventArgs) Handles Room01.DoubleClick, Room02.DoubleClick, Room03.DoubleClick, Room04.DoubleClick, Room05.DoubleClick, _
        Room06.DoubleClick, Room07.DoubleClick, Room08.DoubleClick, Room09.DoubleClick, Room10.DoubleClick, _
        Room11.DoubleClick, Room12.DoubleClick, Room13.DoubleClick, Room14.DoubleClick, Room15.DoubleClick, _
        Room16.DoubleClick, Room17.DoubleClick, Room18.DoubleClick, Room19.DoubleClick, Room20.DoubleClick, _
        Room21.DoubleClick, Room22.DoubleClick, Room23.DoubleClick, Room24.DoubleClick, Room25.DoubleClick, _
        Room26.DoubleClick, Room27.DoubleClick, Room28.DoubleClick, Room29.DoubleClick, Room30.DoubleClick, _
        Room31.DoubleClick
        Dim roomNum As String
        Dim control As Object
        roomNum = Strings.Right(sender.name, 2)
        nowRoomBox = Me.Controls("Room" & roomNum)
        nowRoomNum = roomNum
        control = Me.Controls("RadioButton" & roomNum)
        control.checked = True
        loadEdit(roomNum)
        inputProperty(roomNum)

    End Sub

    Private Sub editer_DragDrop(sender As Object, e As DragEventArgs) Handles editRoomName.DragDrop, editMobName1.DragDrop, editEquip1.DragDrop, editMobPur1.DragDrop, editEquipPur1.DragDrop, _
        editSkill11.DragDrop, editSkill31.DragDrop, editSkill21.DragDrop, editSkill41.DragDrop, editSkill42.DragDrop, _
        editSkill22.DragDrop, editSkill32.DragDrop, editSkill12.DragDrop, editEquipPur2.DragDrop, editMobPur2.DragDrop, _
        editEquip2.DragDrop, editMobName2.DragDrop, editSkill43.DragDrop, editSkill23.DragDrop, editSkill33.DragDrop, _
        editSkill13.DragDrop, editEquipPur3.DragDrop, editMobPur3.DragDrop, editEquip3.DragDrop, editMobName3.DragDrop, _
        editRoomMemo.DragDrop, editSkill44.DragDrop, editSkill24.DragDrop, editSkill34.DragDrop, editSkill14.DragDrop, _
        editEquipPur4.DragDrop, editMobPur4.DragDrop, editEquip4.DragDrop, editMobName4.DragDrop, editSkill45.DragDrop, _
        editSkill25.DragDrop, editSkill35.DragDrop, editSkill15.DragDrop, editEquipPur5.DragDrop, editMobPur5.DragDrop, _
        editEquip5.DragDrop, editMobName5.DragDrop, maoSkill4.DragDrop, maoSkill2.DragDrop, maoSkill3.DragDrop, _
        maoSkill1.DragDrop, maoEquipPur.DragDrop, maoPur.DragDrop, maoEquip.DragDrop, maoName.DragDrop, _
        maoSkill5.DragDrop, editAcc.DragDrop


        Dim Id As String

        ' The dropped payload is read as a string ID. Each If below tests the target's name and
        ' the ID's prefix on its own, so a drop that matches no branch still reaches the commit at
        ' the end.
        Id = e.Data.GetData(GetType(String))
        '部屋データの変更と追加
        If sender.name = "editRoomName" And Strings.Left(Id, 2) = "rm" Then
            chengeRoomType(catchDataFromID(Id, "type", True))
            sender.text = catchDataFromID(Id, "name", True)
            editData.Item("roomName") = Id

        End If

        'Accデータの変更と
        If sender.name = "editAcc" And Strings.Left(Id, 2) = "ac" Then
            ' editData takes the accessory before the type check, so it keeps the ID even when the
            ' text box is left unchanged; editToData checks again before writing roomData.
            editData.Item("accName") = Id
            '部屋タイプによってACCの追加の可否を決定
            If checkAccMatch(editData.Item("roomName"), Id) Then
                sender.text = catchDataFromID(Id, "name", True)
                editData.Item("accName") = Id
            End If

        End If

        'Mobへのデータ出し入れ
        If sender.name.Contains("editMobName") And Strings.Left(Id, 2) = "mb" Then
            sender.text = catchDataFromID(Id, "name", True)
            ' The slot is the last character of the target's name, e.g. "editMobName4" stores
            ' "mobName4".
            editData.Item("mobName" & Strings.Right(sender.name, 1)) = Id

        End If

        ' 所持装備へのデータ出し入れ
        If (sender.name.Contains("editEquip") Or sender.name.Contains("maoEquip")) And
                Not sender.name.Contains("Pur") Then
            ' Equip slots accept mob IDs as well as equip IDs. Targets containing "Pur" were
            ' excluded above, because "maoEquipPur" also contains "maoEquip".
            If Strings.Left(Id, 2) = "mb" Or Strings.Left(Id, 2) = "eq" Then
                Select Case Strings.Left(sender.name, 3)
                    Case "edi"
                        sender.text = catchDataFromID(Id, "name", True)
                        editData.Item("mobEquip" & Strings.Right(sender.name, 1)) = Id

                    Case "mao"
                        sender.text = catchDataFromID(Id, "name", True)
                        editData.Item("maoEquip") = Id
                End Select

            End If
        End If

        ' スキルへのデータ出し入れ
        If sender.name.Contains("editSkill") Or sender.name.Contains("maoSkill") Then
            If Strings.Left(Id, 2) = "sk" Then
                editAddSkill(sender, Id)

            End If

        End If
        '購入可能装備
        If sender.name.Contains("Pur") Then
            ' Purchase fields accept an ID of any category and append its name to the existing
            ' text, and editData stores the whole accumulated text rather than IDs. The first six
            ' characters tell the four purchase controls apart: "editMo", "editEq", "maoPur" and
            ' "maoEqu".
            sender.text = sender.text & catchDataFromID(Id, "name", True)
            Select Case Strings.Left(sender.name, 6)
                Case "editMo"
                    editData.Item("mobPur" & Strings.Right(sender.name, 1)) = sender.text
                Case "editEq"
                    editData.Item("equipPur" & Strings.Right(sender.name, 1)) = sender.text
                Case "maoPur"
                    editData.Item("maoPur") = sender.text
                Case "maoEqu"
                    editData.Item("maoEquipPur") = sender.text
            End Select


        End If
        ' The memo likewise appends the name of any dropped item.
        If sender.name.Contains("Memo") Then
            sender.text = sender.text & catchDataFromID(Id, "name", True)
            editData.Item("roomMemo") = sender.text
        End If

        '書き込み
        editToData(nowRoomNum)
        loadEdit(nowRoomNum)
        outToRoom(nowRoomNum)

    End Sub
End Class
