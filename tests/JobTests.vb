''' <summary>
''' Covers the search panel, item captions, free lists, right-click clearing and the pickaxe and
''' shovel controls, each reached the way a user reaches it. Checkbox and text changes are made
''' directly, presses and drags use Drag, which moves the real pointer, and drops and right clicks
''' are raised through Helpers' reflection. Search results are read back as the ListBox's strings,
''' so each expected array fixes both which items match and their order. Because Drag needs the
''' window on screen, tests run one at a time, as Helpers' assembly attribute sets.
''' </summary>
Public Class JobTests
    Private Shared Function Box(window As form1, name As String) As Control
        ' Find with True also searches nested containers; indexing (0) throws if no control has
        ' that name.
        Return window.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Listed(list As Control) As String()
        ' Cast(Of String) requires every list item to be a string.
        Return CType(list, ListBox).Items.Cast(Of String).ToArray()
    End Function

    Private Shared Sub TickAll(window As form1)
        CType(window.Controls("allCheckType"), CheckBox).Checked = True
        ' Setting Checked from code does not raise Click, so the test raises allCheckType_Click
        ' itself after ticking the box.
        Raise(window, "allCheckType_Click", window.Controls("allCheckType"), EventArgs.Empty)
    End Sub

    <Fact>
    Sub SearchListsWhatTheKeywordAndElementBoxesAsk()
        Using window = StartWindow()
            TickAll(window)
            Assert.All({"rm", "mb", "sk", "eq", "ac"}, Sub(t) Assert.True(CType(window.Controls("typeCheck" & t), CheckBox).Checked))
            ' With every type ticked and no keyword, all 17 items from the data copied beside the
            ' tests are listed.
            Assert.Equal(17, Listed(window.Controls("searchListBox1")).Length)

            window.Controls("searchTextBox1").Text = "呪い"
            ' ゴースト matches even though its name lacks 呪い, so the keyword search looks beyond
            ' names.
            Assert.Equal({"呪いの指輪", "ゴースト"}, Listed(window.Controls("searchListBox1")))
            Assert.Equal("「 呪い 」", window.Controls("Label14").Text)

            window.Controls("searchTextBox1").Text = ""
            CType(Box(window, "elemCheck26"), CheckBox).Checked = True
            CType(Box(window, "elemCheck18"), CheckBox).Checked = True
            Assert.Equal({"木の盾", "火炎の息", "鉄壁", "ドラゴン"}, Listed(window.Controls("searchListBox1")))
            ' When the keyword is empty, Label14 lists the ticked element names, separated by a
            ' space.
            Assert.Equal("防御 火傷", window.Controls("Label14").Text)

            Press(window, "Button2")
            ' Button2 unticks the element boxes, and the full 17-item list comes back.
            Assert.False(CType(Box(window, "elemCheck26"), CheckBox).Checked Or CType(Box(window, "elemCheck18"), CheckBox).Checked)
            Assert.Equal(17, Listed(window.Controls("searchListBox1")).Length)
        End Using
    End Sub

    <Fact>
    Sub SearchNeedsATypeAndMatchesTargetAndType()
        Using window = StartWindow()
            CType(Box(window, "elemCheck26"), CheckBox).Checked = True
            ' With no type ticked, nothing is listed, even though an element is ticked.
            Assert.Empty(Listed(window.Controls("searchListBox1")))
            CType(Box(window, "elemCheck26"), CheckBox).Checked = False

            CType(window.Controls("typeCheckmb"), CheckBox).Checked = True
            Assert.Equal({"スライム", "ゴブリン", "ゴースト", "ドラゴン"}, Listed(window.Controls("searchListBox1")))

            TickAll(window)
            window.Controls("searchTextBox1").Text = "隣接"
            ' A keyword search spans types, here a mob and a room.
            Assert.Equal({"ゴースト", "トゲの通路"}, Listed(window.Controls("searchListBox1")))
            window.Controls("searchTextBox1").Text = "汎用"
            Assert.Equal({"松明"}, Listed(window.Controls("searchListBox1")))
        End Using
    End Sub

    <Fact>
    Sub PressingAnItemShowsItsCaptionWhileTheCaptionBoxIsTicked()
        Using window = StartWindow()
            Raise(window, "freeListBox_DragDrop", window.Controls("freeListBox1"), Dropped("sk0002"))
            CType(window.Controls("captionCheck"), CheckBox).Checked = True

            ' Passing the list itself as target makes Drag set q = p, so the pointer goes down and
            ' up on item 4: a plain click.
            Drag(CType(window.Controls("searchListBox1"), ListBox), 4, window.Controls("searchListBox1"))
            Assert.Equal("打撃を吸収する柔らかい魔物。", window.Controls("selectedCaption1").Text)
            Assert.True(window.Controls("selectedCaption1").Visible)

            Drag(CType(window.Controls("freeListBox1"), ListBox), 0, window.Controls("freeListBox1"))
            Assert.Equal("敵単体を中毒にする。", window.Controls("selectedCaption1").Text)

            CType(window.Controls("captionCheck"), CheckBox).Checked = False
            Assert.False(window.Controls("selectedCaption1").Visible)
        End Using
    End Sub

    <Fact>
    Sub FreeListsKeepEachItemOnceGiveItToRoomsAndRemoveIt()
        Using window = StartWindow()
            Dim list = CType(window.Controls("freeListBox2"), ListBox)
            For Each id In {"mb0003", "mb0003", "eq0002"}
                Raise(window, "freeListBox_DragDrop", list, Dropped(id))
            Next
            ' The second mb0003 is dropped without adding a second entry.
            Assert.Equal({"ゴースト", "木の盾"}, Listed(list))

            Drag(list, 0, window.Controls("Room05"))
            Assert.Equal("mb0003", Room(window, 5)("mobName1"))
            Assert.Contains("ゴースト", window.Controls("Room05").Text)

            Raise(window, "freeListBox_MouseDown", list, Clicks(MouseButtons.Right, 2))
            Assert.Equal({"木の盾"}, Listed(list))
            ' Removing item 0 shifts the array up and leaves "" behind, so the backing array keeps
            ' its size.
            Assert.Equal({"eq0002", ""}, CType(Field(window, "freeList2"), String()).Take(2))

            'a full list that loses an item takes the next drop in its last slot
            For n = 1 To 30
                ' The list already holds eq0002, so these 30 ids fill all 31 slots.
                Raise(window, "freeListBox_DragDrop", list, Dropped("mb1" & n.ToString("000")))
            Next
            Raise(window, "freeListBox_MouseDown", list, Clicks(MouseButtons.Right, 2))
            Raise(window, "freeListBox_DragDrop", list, Dropped("sk0001"))
            Assert.Equal(31, list.Items.Count)
            ' After eq0002 is removed, mb1001 to mb1030 sit in slots 1 to 30 and slot 31 is "".
            ' sk0001 goes there, so Skip(29) reads mb1030 and then sk0001.
            Assert.Equal({"mb1030", "sk0001"}, CType(Field(window, "freeList2"), String()).Skip(29))
        End Using
    End Sub

    <Fact>
    Sub RightDoubleClicksClearARoomTheBossRoomAndEveryRoom()
        Using window = StartWindow()
            DropOnRoom(window, 5, "rm0003", "mb0001")
            Raise(window, "RadioButton_MouseDown", window.Controls("RadioButton05"), Clicks(MouseButtons.Right, 1))
            ' A single right click leaves the room unchanged; only the double click below clears
            ' it.
            Assert.Equal("rm0003", Room(window, 5)("roomName"))

            Raise(window, "RadioButton_MouseDown", window.Controls("RadioButton05"), Clicks(MouseButtons.Right, 2))
            Assert.Equal({"", Nothing}, {Room(window, 5)("roomName"), Room(window, 5)("mobName1")})
            Assert.StartsWith("【 -- 】", window.Controls("Room05").Text)

            CType(window.Controls("RadioButton31"), RadioButton).PerformClick()
            window.Controls("maoName").Text = "大魔王"
            Raise(window, "editer_KeyDown", window.Controls("maoName"), New KeyEventArgs(Keys.Enter))
            Assert.StartsWith("【魔王部屋】" & vbCrLf & vbCrLf & "大魔王", window.Controls("Room31").Text)
            Raise(window, "RadioButton_MouseDown", window.Controls("RadioButton31"), Clicks(MouseButtons.Right, 2))
            ' Clearing the boss room brings back the default name 魔王 instead of emptying it.
            Assert.StartsWith("【魔王部屋】" & vbCrLf & vbCrLf & "魔王", window.Controls("Room31").Text)

            DropOnRoom(window, 12, "rm0001", "mb0002")
            Raise(window, "resetButton_MouseDown", window.Controls("resetButton"), Clicks(MouseButtons.Right, 2))
            ' The reset clears rooms 1 to 30 to the empty-room text, and room 31 keeps the boss
            ' room with its default boss.
            Assert.All(Enumerable.Range(1, 30), Sub(n) Assert.Equal("【 -- 】" & vbCrLf & vbCrLf & vbCrLf, window.Controls("Room" & n.ToString("00")).Text))
            Assert.StartsWith("【魔王部屋】" & vbCrLf & vbCrLf & "魔王", window.Controls("Room31").Text)
        End Using
    End Sub

    <Fact>
    Sub PickaxeAndShovelsShapeTheDungeon()
        Using window = StartWindow()
            ' A room counts as shown only when both its box and its radio button are visible.
            Dim visible = Function(rooms As String()) rooms.Select(Function(r) window.Controls("Room" & r).Visible AndAlso window.Controls("RadioButton" & r).Visible).ToArray()

            window.Controls("pickelBox").Text = "1"
            Assert.Equal({False, False, True, False, False, True}, visible({"01", "02", "03", "25", "26", "27"}))
            ' Each pickaxe value hides a different set of rooms and moves Room31 sideways; the
            ' expected numbers are read from what the window shows.
            Assert.Equal(265, window.Controls("Room31").Left)

            window.Controls("pickelBox").Text = "0"
            Assert.Equal({False, False, False, True}, visible({"07", "08", "09", "10"}))
            Assert.Equal(390, window.Controls("Room31").Left)

            window.Controls("pickelBox").Text = "3"
            CType(window.Controls("scopUpper"), CheckBox).Checked = False
            ' With scopUpper unticked, rooms 01 and 06 hide while 07 and 30 stay.
            Assert.Equal({False, False, True, True}, visible({"01", "06", "07", "30"}))
            Assert.Equal(15, window.Controls("Room31").Left)

            CType(window.Controls("scopUpper"), CheckBox).Checked = True
            CType(window.Controls("scopDowner"), CheckBox).Checked = False
            ' With scopDowner unticked, rooms 25 and 30 hide instead.
            Assert.Equal({True, True, False, False}, visible({"01", "24", "25", "30"}))
        End Using
    End Sub
End Class
