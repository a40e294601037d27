Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For "num", the room's number of mob slots as text. target is a room id, the boss room's
    ''' name, "" for an empty room, or a room type: the number written in the type is the count,
    ''' the boss room has none (its occupant is the boss row), any other room has three.
    ''' </summary>
    Function checkRoomType(target As String, order As String) As Object
        '部屋のIDでもタイプでも同じように引ける
        Dim roomType As String = catchDataFromID(target, "type", True)

        Select Case order
            Case "num"
                If roomType = "魔王部屋" Then
                    Return "0"
                End If
                Dim num As String = System.Text.RegularExpressions.Regex.Match(roomType, "[0-9]+").Value
                If num = "" Then
                    Return "3"
                End If
                Return num
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Shows the room type in editRoomType and lays the editor out with one row per mob slot.
    ''' </summary>
    Function chengeRoomType(type As String) As Object
        editRoomType.Text = type
        Moves(Integer.Parse(checkRoomType(type, "num")) - 1)
        Return 0
    End Function

    ''' <summary>
    ''' Shows mob rows 1 to maxMobNum + 1 under homePoint, 60 px apart, and hides the others. Each
    ''' row moves as one block with its name box. The boss row stands at homePoint only while the
    ''' open room is the boss room.
    ''' </summary>
    Function Moves(maxMobNum As Integer) As Object
        Dim rowTable() As String = {"editMobName", "mobLabel", "editEquip", "editMobPur", "editEquipPur", "editSkill1", "editSkill2", "editSkill3", "editSkill4"}
        Dim control As Control
        Dim shift As Size

        For mobNum As Integer = 1 To 5
            control = Me.Controls("editMobName" & mobNum)
            shift = New Size(homePoint.X - control.Left, homePoint.Y + (mobNum - 1) * 60 - control.Top)
            For i As Integer = 0 To rowTable.Length - 1
                control = Me.Controls(rowTable(i) & mobNum)
                If mobNum <= maxMobNum + 1 Then
                    control.Location = control.Location + shift
                    control.Visible = True
                Else
                    control.Visible = False
                End If
            Next i
        Next mobNum

        '魔王の行
        Dim maoRow As Boolean = roomData(nowRoomNum).Item("roomName") = "魔王部屋"
        shift = New Size(homePoint.X - maoName.Left, homePoint.Y - maoName.Top)
        For Each name As String In editMaoTable.Concat({"maoLabel"})
            control = Me.Controls(name)
            If maoRow Then
                control.Location = control.Location + shift
            End If
            control.Visible = maoRow
        Next

        Return 0
    End Function

    ''' <summary>
    ''' Marks the room being edited: nowRoomBox gets the highlight colour, every other room box its
    ''' normal one.
    ''' </summary>
    Function inputProperty(roomNum As String) As Object
        For i As Integer = 1 To 31
            Me.Controls("Room" & i.ToString.PadLeft(2, "0"c)).BackColor = SystemColors.Window
        Next
        nowRoomBox.BackColor = Color.LightSkyBlue
        Return 0
    End Function

    '←保存←　エディタの内容を部屋へ書き込む
    Function saveEdit() As Object
        editToData(nowRoomNum)
        outToRoom(nowRoomNum)
        loadEdit(nowRoomNum)
        Return 0
    End Function
End Class
