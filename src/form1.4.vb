' Loads five comma-separated text tables from ./data into arrays of Hashtables when the form
' starts. Every named row is also added to one shared search list and its list box. The load step
' also prepares one Hashtable per room slot and builds slot 31 by hand as the 魔王部屋 room before
' drawing it. The three free lists are reset at load and again by the clear-all routine. Records
' are later found by catchDataFromID, which uses an ID's two-letter prefix to choose the table to
' scan.
Imports System
Imports System.Drawing
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic
Imports ZXing
Imports ZXing.QrCode
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    '初期化
    Private Sub form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'homePointをとりあえず決めとく
        homePoint = editMobName1.Location

        ' Each room slot gets its own Hashtable; the array literal is evaluated on every pass, so
        ' no two rooms share one roomPool array.
        For i As Integer = 0 To roomData.Length - 1
            roomData(i) = New Hashtable
            roomData(i)("roomPool") = {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""}
        Next

        '検索リストを空にする
        searchListBox1.Items.Clear()

        'データベース読み込む
        readDataBase("acc,equip,skill,mob,room")

        '魔王部屋のみ例外で作る
        roomData(31)("roomName") = "魔王部屋"
        ' The name is written into both maoData and editData, so both start with the same value
        ' before the room is drawn.
        maoData("maoName") = "魔王"
        editData("maoName") = "魔王"

        '部屋描画 ←maoDataを参照してbackImageを得る為、この位置
        outToRoom(31)

        Moves(2)

        Me.Label14.Text = ""

        'フリーリストの初期化
        initFreeList("all")
        Me.Enabled = True
    End Sub

    'データベースめんどくなった
    Public Function readDataBase(ByVal target As String)
        Dim selectDB As String = ""
        ' m is the loop index for every table; after the last loop it is left at that table's line
        ' count, which becomes the return value.
        Dim m As Integer = 0
        ' k is shared by all tables and never reset, so searchList1 fills as one continuous run
        ' across files.
        Dim k As Integer = 0

        'データベースの読み込み
        Dim dbNames() As String = target.Split(",")
        ' Names are read from last to first, so for "acc,equip,skill,mob,room" room rows come
        ' first in the search list; with 3 named room rows, mob rows start at searchList1(3).
        For i As Integer = dbNames.Length - 1 To 0 Step -1
            Dim lines() As String
            ' The path is built straight from the name, so each name must match a file such as
            ' ./data/room.txt, and any name goes through this read.
            Using sr As New System.IO.StreamReader("./data/" & dbNames(i) & ".txt")
                selectDB = sr.ReadToEnd
                'CR+LFで改行
                lines = Split(selectDB, vbCrLf)
            End Using

            ' A name with no matching Case is read from disk but not stored anywhere.
            Select Case dbNames(i)
                Case "room"
                    ' The array holds one slot per line; after the loop it is shortened to two
                    ' slots fewer than that, cutting its last two entries.
                    ReDim roomDataBase(lines.Length - 1)
                    For m = 0 To lines.Length - 1
                        ' In Visual Basic, comparing a String with Nothing is the same as
                        ' comparing it with "", so this test matches the other tables' tests.
                        If lines(m) <> Nothing Then
                            roomDataBase(m) = New Hashtable
                            Dim row() = Split(lines(m), ",")
                            ' Rows with an empty name keep their new Hashtable, but it has no keys
                            ' and stays out of the search list; blank lines leave the slot as
                            ' Nothing.
                            If row(1) <> "" Then
                                roomDataBase(m)("id") = row(0)
                                roomDataBase(m)("name") = row(1)
                                roomDataBase(m)("elements") = row(2)
                                roomDataBase(m)("target") = row(3)
                                roomDataBase(m)("type") = row(4)
                                roomDataBase(m)("caption") = row(5)
                                searchListBox1.Items.Add(roomDataBase(m)("name"))
                                ' Each row's Hashtable is stored by reference, so searchList1 and
                                ' the table point at the same record.
                                searchList1(k) = roomDataBase(m)
                                k += 1
                            End If
                        End If
                    Next
                    '空欄の整理
                    ReDim Preserve roomDataBase(UBound(roomDataBase) - 2)
                ' Mob, skill, equip and acc rows follow the same six-column layout: id, name,
                ' elements, target, type, caption.
                Case "mob"
                    ReDim mobDataBase(lines.Length - 1)
                    For m = 0 To lines.Length - 1
                        If lines(m) <> "" Then
                            mobDataBase(m) = New Hashtable
                            Dim row = Split(lines(m), ",")
                            If row(1) <> "" Then
                                mobDataBase(m)("id") = row(0)
                                mobDataBase(m)("name") = row(1)
                                mobDataBase(m)("elements") = row(2)
                                mobDataBase(m)("target") = row(3)
                                mobDataBase(m)("type") = row(4)
                                mobDataBase(m)("caption") = row(5)
                                searchListBox1.Items.Add(mobDataBase(m)("name"))
                                searchList1(k) = mobDataBase(m)
                                k += 1
                            End If
                        End If
                    Next
                    '空欄の整理
                    ReDim Preserve mobDataBase(UBound(mobDataBase) - 2)
                Case "skill"
                    ReDim skillDataBase(lines.Length - 1)
                    For m = 0 To lines.Length - 1
                        If lines(m) <> "" Then
                            skillDataBase(m) = New Hashtable
                            Dim row = Split(lines(m), ",")
                            If row(1) <> "" Then
                                skillDataBase(m)("id") = row(0)
                                skillDataBase(m)("name") = row(1)
                                skillDataBase(m)("elements") = row(2)
                                skillDataBase(m)("target") = row(3)
                                skillDataBase(m)("type") = row(4)
                                skillDataBase(m)("caption") = row(5)
                                searchListBox1.Items.Add(skillDataBase(m)("name"))
                                searchList1(k) = skillDataBase(m)
                                k += 1
                            End If
                        End If
                    Next
                    '空欄の整理
                    ReDim Preserve skillDataBase(UBound(skillDataBase) - 2)
                Case "equip"
                    ReDim equipDataBase(lines.Length - 1)
                    For m = 0 To lines.Length - 1
                        If lines(m) <> "" Then
                            equipDataBase(m) = New Hashtable
                            Dim row = Split(lines(m), ",")
                            If row(1) <> "" Then
                                equipDataBase(m)("id") = row(0)
                                equipDataBase(m)("name") = row(1)
                                equipDataBase(m)("elements") = row(2)
                                equipDataBase(m)("target") = row(3)
                                equipDataBase(m)("type") = row(4)
                                equipDataBase(m)("caption") = row(5)
                                searchListBox1.Items.Add(equipDataBase(m)("name"))
                                searchList1(k) = equipDataBase(m)
                                k += 1
                            End If
                        End If
                    Next
                    '空欄の整理
                    ReDim Preserve equipDataBase(UBound(equipDataBase) - 2)
                Case "acc"
                    ReDim accDataBase(lines.Length - 1)
                    For m = 0 To lines.Length - 1
                        If lines(m) <> "" Then
                            accDataBase(m) = New Hashtable
                            Dim row = Split(lines(m), ",")
                            If row(1) <> "" Then
                                accDataBase(m)("id") = row(0)
                                accDataBase(m)("name") = row(1)
                                accDataBase(m)("elements") = row(2)
                                accDataBase(m)("target") = row(3)
                                accDataBase(m)("type") = row(4)
                                accDataBase(m)("caption") = row(5)
                                searchListBox1.Items.Add(accDataBase(m)("name"))
                                searchList1(k) = accDataBase(m)
                                k += 1
                            End If
                        End If
                    Next
                    '空欄の整理
                    ReDim Preserve accDataBase(UBound(accDataBase) - 2)
            End Select
        Next
        ' Returns the line count of the table read last, which is the first name in target.
        Return m
    End Function

    'クリアボタン（部屋開放・枠開放）
    Public Function clearOfAllClear()
        'アレイ変数とリストボックスを掃除
        initRooms("all")
        ' The order is rooms, then 魔王 data, then free lists, then editor, and the method always
        ' returns 0.
        initMao()
        'フリーリストの初期化
        initFreeList("all")
        'エディタの掃除
        clearEdit("all")
        Return 0
    End Function

    'フリーリストの初期化
    Public Function initFreeList(ByVal order As String)
        ' Only "all", "1", "2" and "3" act; any other order changes nothing and still returns 0.
        Select Case order
            Case "all"
                ' Slots 0 through 30 are cleared, so each backing array is expected to hold at
                ' least 31 entries.
                For i As Integer = 0 To 30
                    freeList1(i) = ""
                    freeList2(i) = ""
                    freeList3(i) = ""
                Next
                freeListBox1.Items.Clear()
                freeListBox2.Items.Clear()
                freeListBox3.Items.Clear()
            Case "3"
                For i As Integer = 0 To 30
                    freeList3(i) = ""
                Next
                freeListBox3.Items.Clear()
            Case "2"
                For i As Integer = 0 To 30
                    freeList2(i) = ""
                Next
                freeListBox2.Items.Clear()
            Case "1"
                For i As Integer = 0 To 30
                    freeList1(i) = ""
                Next
                freeListBox1.Items.Clear()
        End Select
        ' The return value is a constant and carries no status.
        Return 0
    End Function

    '素材情報を取る
    Public Function catchDataFromID(ByVal id As String, ByVal index As String, ByVal about As Boolean)
        'IDだけでどの素材かを振り分ける
        ' Strings.Left returns "" for Nothing, so this runs safely before the null check.
        Dim mId As String = Strings.Left(id, 2)
        ' Both Nothing and "" return "" at once, before any table is scanned.
        If id Is Nothing Then
            Return ""

        ElseIf id = "" Then
            Return ""

        Else
            'Else中身はリドラと変数番号が一緒
            Select Case mId
                ' The first two characters of the ID pick the table; for example "mb05" scans
                ' mobDataBase only.
                Case "rm"
                    ' Each scan is linear and returns on the first record whose id matches
                    ' exactly, so on duplicate ids the earlier row wins.
                    For i As Integer = 0 To roomDataBase.Length - 1
                        If roomDataBase(i)("id") = id Then
                            ' index names the field to return, such as "name" or "caption".
                            Return CStr(roomDataBase(i)(index))
                        End If
                    Next
                Case "mb"
                    For i As Integer = 0 To mobDataBase.Length - 1
                        If mobDataBase(i)("id") = id Then
                            Return CStr(mobDataBase(i)(index))
                        End If
                    Next
                Case "sk"
                    For i As Integer = 0 To skillDataBase.Length - 1
                        If skillDataBase(i)("id") = id Then
                            Return CStr(skillDataBase(i)(index))
                        End If
                    Next
                Case "eq"
                    For i As Integer = 0 To equipDataBase.Length - 1
                        If equipDataBase(i)("id") = id Then
                            Return CStr(equipDataBase(i)(index))
                        End If
                    Next
                Case "ac"
                    For i As Integer = 0 To accDataBase.Length - 1
                        If accDataBase(i)("id") = id Then
                            Return CStr(accDataBase(i)(index))
                        End If
                    Next
            End Select
        End If
        '魔王部屋の時の条件
        If id = "魔王部屋" Then
            ' An ID with no matching record reaches this point; the name 魔王部屋 is returned
            ' unchanged.
            Return id

        Else
            ' With about set, an unmatched ID such as "xx12" comes back as "xx12"; without it, the
            ' caller gets "".
            If about Then
                Return id

            Else
                Return ""
            End If
        End If
    End Function
End Class
