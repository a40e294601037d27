''' <summary>
''' Drives the room editor as a user would through Helpers: ids are dropped on room boxes or editor
''' fields, rooms are opened by their radio buttons or a double click, and each test then checks
''' both the room's Hashtable in roomData and the text its box shows. Each test starts its own
''' window with StartWindow and disposes it at the end. A box's text is compared line by line, so
''' the expected arrays also fix the blank lines of empty slots and memo.
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' Splits on the whole CRLF pair and keeps empty entries, so blank lines count as lines and an
    ''' empty box gives one empty string.
    ''' </summary>
    Private Shared Function Lines(box As Control) As String()
        Return box.Text.Split({vbCrLf}, StringSplitOptions.None)
    End Function

    <Fact>
    Sub DroppingOnARoomFillsItAndTheBoxShowsIt()
        Using window = StartWindow()
            ' The drop order matters: the expected text shows eq0001 attached to the mob dropped
            ' just before it, and mb0002 filling the next slot.
            DropOnRoom(window, 5, "rm0003", "ac0002", "mb0001", "eq0001", "mb0002")

            Assert.Equal({"【大部屋】", "  (+大きな檻", "スライム(+鉄の剣", "ゴブリン", "", ""}, Lines(window.Controls("Room05")))
        End Using
    End Sub

    <Fact>
    Sub SlotCountComesFromTheRoomType()
        Using window = StartWindow()
            ' rm0001 is a room id, so checkRoomType first looks up its type; the first run of
            ' digits in that type is the count, "1".
            Assert.Equal("1", window.checkRoomType("rm0001", "num"))
            Assert.Equal("2", window.checkRoomType("通路2", "num"))
            ' The boss room's name returns "0" before the regex runs, because its only occupant is
            ' the boss row.
            Assert.Equal("0", window.checkRoomType("魔王部屋", "num"))
            ' With no digits, Regex.Match(...).Value is "", so both the empty room and a type such
            ' as 倉庫 fall back to "3".
            Assert.Equal("3", window.checkRoomType("", "num"))
            Assert.Equal("3", window.checkRoomType("倉庫", "num"))
        End Using
    End Sub

    <Fact>
    Sub RoomsRefuseWhatDoesNotFit()
        Using window = StartWindow()
            '小部屋1: one mob and its equipment, then full
            DropOnRoom(window, 1, "rm0001", "mb0001", "mb0002", "mb0003", "eq0001", "ac0003", "ac0002", "ac0001")
            ' A Hashtable gives Nothing for a key never written, which is how these asserts see a
            ' refused drop. In a one-slot room, mb0002 became mob 1's equipment, mb0003 and eq0001
            ' were refused, and of the three accessories ac0001, the last one dropped, is what
            ' accName holds.
            Dim data = Room(window, 1)
            Assert.Equal({"mb0001", "mb0002", Nothing, Nothing}, {data("mobName1"), data("mobEquip1"), data("mobName2"), data("mobEquip2")})
            Assert.Equal("ac0001", data("accName"))
            Assert.Equal({"【小部屋】", "  (+松明", "スライム(+ゴブリン", "", ""}, Lines(window.Controls("Room01")))

            DropOnRoom(window, 2, "rm0002", "ac0003")
            Assert.Null(Room(window, 2)("accName"))

            DropOnRoom(window, 31, "rm0003")
            ' Room 31 keeps 魔王部屋 even after a room type is dropped on it.
            Assert.Equal("魔王部屋", Room(window, 31)("roomName"))
        End Using
    End Sub

    <Fact>
    Sub OpeningARoomShowsItInTheEditorAndMarksIt()
        Using window = StartWindow()
            DropOnRoom(window, 5, "rm0002", "ac0001", "mb0001")
            CType(window.Controls("RadioButton05"), RadioButton).PerformClick()

            Assert.Equal({"中部屋", "松明", "スライム"}, {window.Controls("editRoomName").Text, window.Controls("editAcc").Text, window.Controls("editMobName1").Text})
            ' chengeRoomType passes the slot count minus one to Moves, which shows rows 1 to
            ' maxMobNum + 1, so two visible rows mean rm0002 gives "2". maoName stays hidden
            ' because the open room is not 魔王部屋.
            Assert.Equal({True, True, False, False}, {"editMobName1", "editMobName2", "editMobName3", "maoName"}.Select(Function(n) window.Controls(n).Visible))
            ' Moves places row n at homePoint.Y + (n - 1) * 60, so row 2 is exactly 60 px below
            ' row 1.
            Assert.Equal(window.Controls("editMobName1").Location + New Size(0, 60), window.Controls("editMobName2").Location)
            ' Each control in a row moves by its editMobName's shift, so editSkill12 keeps row 1's
            ' offset from editSkill11 to editMobName1, 60 px lower.
            Assert.Equal(window.Controls("editMobName1").Location + New Size(0, 60), window.Controls("editSkill12").Location - (window.Controls("editSkill11").Location - window.Controls("editMobName1").Location))
            Assert.NotEqual(window.Controls("Room04").BackColor, window.Controls("Room05").BackColor)

            ' After Moves, row 1's name box stands at homePoint, which the boss row must take
            ' over.
            Dim home = window.Controls("editMobName1").Location
            Raise(window, "Room_DoubleClick", window.Controls("Room31"), EventArgs.Empty)

            ' The boss room counts "0", so Moves gets -1: no mob row passes mobNum <= 0 and all of
            ' them hide, while the boss row controls show.
            Assert.Equal({False, True, True}, {"editMobName1", "maoName", "maoSkill5"}.Select(Function(n) window.Controls(n).Visible))
            Assert.Equal({"魔王部屋", "魔王"}, {window.Controls("editRoomName").Text, window.Controls("maoName").Text})
            ' The boss row is shifted so that maoName lands on homePoint.
            Assert.Equal(home, window.Controls("maoName").Location)
            ' inputProperty resets every room box to the window colour before highlighting
            ' nowRoomBox, so Room05 loses its mark.
            Assert.Equal(window.Controls("Room04").BackColor, window.Controls("Room05").BackColor)
            Assert.NotEqual(window.Controls("Room04").BackColor, window.Controls("Room31").BackColor)
        End Using
    End Sub

    <Fact>
    Sub EditingInTheEditorWritesTheRoom()
        Using window = StartWindow()
            DropOnRoom(window, 5, "rm0002")
            CType(window.Controls("RadioButton05"), RadioButton).PerformClick()

            Raise(window, "editer_DragDrop", window.Controls("editMobName1"), Dropped("mb0003"))
            window.Controls("editMobName2").Text = "ゴブリン"
            ' Enter commits the typed name, and assert 311 shows it stored as the id mb0002, not
            ' as the text.
            Raise(window, "editer_KeyDown", window.Controls("editMobName2"), New KeyEventArgs(Keys.Enter))
            window.Controls("editRoomMemo").Text = "入口"
            ' The memo is set without Enter, and it only reaches the box's last line after
            ' Button1.
            Press(window, "Button1")

            Assert.Equal("mb0002", Room(window, 5)("mobName2"))
            Assert.Equal({"【中部屋】", "", "ゴースト", "ゴブリン", "", "入口"}, Lines(window.Controls("Room05")))
        End Using
    End Sub

    <Fact>
    Sub DropsOnPurAndMemoAppendTheName()
        Using window = StartWindow()
            DropOnRoom(window, 5, "rm0002", "mb0001", "eq0001")
            CType(window.Controls("RadioButton05"), RadioButton).PerformClick()

            ' A purchase field keeps the dropped item's name, 木の盾, while mobEquip1 keeps an id.
            Raise(window, "editer_DragDrop", window.Controls("editEquipPur1"), Dropped("eq0002"))
            Assert.Equal({"eq0001", "木の盾"}, {Room(window, 5)("mobEquip1"), Room(window, 5)("equipPur1")})
            Assert.Equal({"鉄の剣", "木の盾"}, {window.Controls("editEquip1").Text, window.Controls("editEquipPur1").Text})

            window.Controls("editRoomMemo").Text = "入口"
            Drag(CType(window.Controls("searchListBox1"), ListBox), 5, window.Controls("editRoomMemo"))
            ' The dragged name is appended directly to the memo text, with no separator.
            Assert.Equal("入口ゴブリン", Room(window, 5)("roomMemo"))
            Assert.Equal("入口ゴブリン", Lines(window.Controls("Room05")).Last())
        End Using
    End Sub

    <Fact>
    Sub EditorRefusesBadTextAndDuplicateSkills()
        Using window = StartWindow()
            DropOnRoom(window, 5, "rm0002")
            CType(window.Controls("RadioButton05"), RadioButton).PerformClick()

            ' Each input gets the same 25-character message. "$" matters because the save code
            ' splits its text on "$a$", "$b$", "$c$" and "$d$".
            For Each typed In {"a,b", "a_b", "a$b", New String("x"c, 26)}
                window.Controls("editMobName1").Text = typed
                ' The message box has an AcceptButton, so Answering presses OK on it;
                ' Assert.Single requires exactly one dialog per bad input.
                Dim shown = Answering("", Sub() Raise(window, "editer_Leave", window.Controls("editMobName1"), EventArgs.Empty))
                Assert.Contains("最大入力文字数は25文字です", Assert.Single(shown))
                Assert.Null(Room(window, 5)("mobName1"))
            Next

            Raise(window, "editer_DragDrop", window.Controls("editSkill11"), Dropped("sk0001"))
            Raise(window, "editer_DragDrop", window.Controls("editSkill21"), Dropped("sk0001"))
            Raise(window, "editer_DragDrop", window.Controls("editSkill12"), Dropped("sk0001"))
            ' rowTable joins "editSkill" plus the skill number and the mob number, so editSkill21
            ' is mob 1's second skill. The same skill is refused a second time on one mob, which
            ' leaves "", but a different mob may take it.
            Assert.Equal({"sk0001", "", "sk0001"}, {Room(window, 5)("skill11"), Room(window, 5)("skill21"), Room(window, 5)("skill12")})
            Assert.Equal("", window.Controls("editSkill21").Text)
        End Using
    End Sub
End Class
