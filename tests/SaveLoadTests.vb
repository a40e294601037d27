''' <summary>
''' Round-trips a filled dungeon through its save code. Fill builds it with a user's drops and
''' edits, saving and loading go through file dialogs answered by Helpers.Answering, and Shown
''' records what the window displays so a reload can be compared with it. Loads are checked from the
''' QR image, the text file and the code box, each after a reset or into a different dungeon, so the
''' code must replace what is there. A new re-encode must give the same code again.
''' </summary>
Public Class SaveLoadTests
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test writes into its own GUID-named temp
    ''' folder.
    ''' </summary>
    Private ReadOnly folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "ralmeLia-" & Guid.NewGuid().ToString("N"))).FullName

    Private Function InFolder(name As String) As String
        Return IO.Path.Combine(folder, name)
    End Function

    'Rooms, accessories, mobs, equipment, skills, purchase text, a memo, the boss's fields and free-list items, put in as a user does
    Private Shared Sub Fill(window As form1)
        DropOnRoom(window, 3, "rm0003", "ac0002", "mb0001", "eq0001", "mb0004")
        DropOnRoom(window, 12, "rm0004", "ac0001", "mb0003")
        CType(window.Controls("RadioButton03"), RadioButton).PerformClick()
        Raise(window, "editer_DragDrop", window.Controls("editSkill11"), Dropped("sk0001"))
        Raise(window, "editer_DragDrop", window.Controls("editMobPur1"), Dropped("eq0002"))
        window.Controls("editRoomMemo").Text = "入口"
        ' Button1 commits the editor into room 3 before the boss room is opened.
        Press(window, "Button1")
        CType(window.Controls("RadioButton31"), RadioButton).PerformClick()
        For Each drop In {"maoEquip:eq0003", "maoSkill1:sk0002", "maoPur:eq0001"}
            ' Each entry is a "control:id" pair split at the colon.
            Raise(window, "editer_DragDrop", window.Controls(drop.Split(":"c)(0)), Dropped(drop.Split(":"c)(1)))
        Next
        Raise(window, "freeListBox_DragDrop", window.Controls("freeListBox1"), Dropped("mb0002"))
        Raise(window, "freeListBox_DragDrop", window.Controls("freeListBox3"), Dropped("sk0003"))
    End Sub

    'What the window shows of a dungeon: the 31 room boxes (a box never drawn is an empty room), the boss row and the free lists
    Private Shared Function Shown(window As form1) As List(Of String)
        ' A box that was never drawn is "", so it is counted as the empty-room text a cleared room
        ' shows.
        Dim texts = Enumerable.Range(1, 31).Select(Function(n) window.Controls("Room" & n.ToString("00")).Text).Select(Function(t) If(t = "", "【 -- 】" & vbCrLf & vbCrLf & vbCrLf, t)).ToList()
        ' Opening the boss room shows its fields, which also changes which room is open.
        CType(window.Controls("RadioButton31"), RadioButton).PerformClick()
        texts.AddRange({"maoName", "maoEquip", "maoPur", "maoSkill1"}.Select(Function(n) window.Controls(n).Text))
        For Each list In {"freeListBox1", "freeListBox2", "freeListBox3"}
            texts.Add(String.Join(",", CType(window.Controls(list), ListBox).Items.Cast(Of String)))
        Next
        Return texts
    End Function

    <Fact>
    Sub SavingWritesAQrImageAndACodeFile()
        Using window = StartWindow()
            Fill(window)
            ' saveFile offers either a png or a txt, so the extension typed into the dialog
            ' decides which file is written.
            Answering(InFolder("dungeon.txt"), Sub() Press(window, "saveQRButton"))
            Answering(InFolder("dungeon.png"), Sub() Press(window, "saveQRButton"))

            Dim code = window.Controls("saveTextBox").Text
            ' Trim matches loadFile, which trims a code read from a txt file.
            Assert.Equal(code, IO.File.ReadAllText(InFolder("dungeon.txt")).Trim())
            Using image As New Bitmap(InFolder("dungeon.png"))
                Assert.Equal(code, New ZXing.BarcodeReader().Decode(image).Text)
            End Using
            ' The relative path resolves against the directory StartWindow set, where the save
            ' dialog's folder was created.
            Assert.True(IO.Directory.Exists("save"))
        End Using
    End Sub

    <Fact>
    Sub LoadingEitherFileBringsTheDungeonBackAfterClearingAll()
        Using window = StartWindow()
            Fill(window)
            ' saveEncode is given the path directly, skipping the dialog.
            window.saveEncode(InFolder("dungeon.txt"))
            window.saveEncode(InFolder("dungeon.png"))
            Dim code = window.Controls("saveTextBox").Text
            Dim before = Shown(window)

            For Each file In {"dungeon.png", "dungeon.txt"}
                ' The dungeon is reset first, so everything compared afterwards must come from the
                ' loaded file.
                Raise(window, "resetButton_MouseDown", window.Controls("resetButton"), Clicks(MouseButtons.Right, 2))
                Answering(InFolder(file), Sub() Press(window, "loadQRButton"))

                Assert.Equal(before, Shown(window))
                window.saveEncode(InFolder("again.txt"))
                ' Encoding the reloaded dungeon again gives exactly the same code.
                Assert.Equal(code, window.Controls("saveTextBox").Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub CodeBoxReplacesAnotherDungeonAndAnEmptyBoxChangesNothing()
        Dim code As String, before As List(Of String)
        ' The first window is disposed before the second one opens, so only the code string
        ' carries across.
        Using source = StartWindow()
            Fill(source)
            source.saveEncode(InFolder("dungeon.txt"))
            code = source.Controls("saveTextBox").Text
            before = Shown(source)
        End Using

        Using window = StartWindow()
            DropOnRoom(window, 7, "rm0001", "mb0002")
            Raise(window, "freeListBox_DragDrop", window.Controls("freeListBox2"), Dropped("eq0002"))
            Dim other = Shown(window)
            Press(window, "loadTXButton")
            ' An empty box changes nothing, as loadFile returns before clearing when its target is
            ' "".
            Assert.Equal(other, Shown(window))

            window.Controls("saveTextBox").Text = code
            Press(window, "loadTXButton")
            ' Room 7 and freeList2's item disappear because loadFile clears everything before
            ' applying the code.
            Assert.Equal(before, Shown(window))
        End Using
    End Sub

    <Fact>
    Sub CopyPutsTheCodeOnTheClipboardAndClearEmptiesTheBox()
        Using window = StartWindow()
            Dim box = CType(window.Controls("saveTextBox"), TextBox)
            box.Text = "7dwxBAA="
            Press(window, "codeCopyButton")
            Assert.Equal("7dwxBAA=", Clipboard.GetText())
            ' The copy also selects the whole text, all 8 characters.
            Assert.Equal(8, box.SelectionLength)

            Press(window, "codeClearButton")
            Assert.Equal("", box.Text)
        End Using
    End Sub

    <Fact>
    Sub ScreenshotsWriteBitmapsOfTheEditorAndTheDungeon()
        Using window = StartWindow()
            For Each shot In {"roomSSButton:Edit", "dunSSButton:Dun"}
                Dim file = InFolder(shot & ".bmp")
                Answering(file, Sub() Press(window, shot.Split(":"c)(0)))

                Dim area As Rectangle = window.getRectan(shot.Split(":"c)(1))
                ' "BM" is the signature every BMP file starts with.
                Assert.Equal("BM", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(file), 0, 2))
                Using image As New Bitmap(file)
                    ' The saved image must have the size of the area getRectan gives for that
                    ' screenshot.
                    Assert.Equal(area.Size, image.Size)
                End Using
            Next
        End Using
    End Sub
End Class
