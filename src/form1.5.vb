' Looks up and searches the form's five record tables, selected by the prefixes rm, mb, sk, eq and
' ac, resets room and boss data, and serialises the editor state. Each table is an array of
' Hashtables, and every lookup scans it linearly and takes the first record whose name or id
' matches. search fills searchList1 and searchListBox1 in step, so a list position and a record
' position line up. initRooms and initMao reset roomData and maoData, which saveEncode flattens
' into a delimited string, compresses, and saves as a QR image or a text file depending on the
' file extension. initMao writes into roomData(31), so that slot must already hold a Hashtable
' when it runs.
Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the index field of the first record, in the table chosen by type, whose name equals
    ''' target. A Nothing or empty target returns "". An unknown type, no match or an empty field
    ''' all fall back to target itself, so looking up an unknown name "X" yields "X".
    ''' </summary>
    Public Function catchDataFromNAME(target As String, index As String, type As String)
        Dim result As String = ""
        If target Is Nothing Then
            Return ""
        End If
        If target = "" Then
            Return ""
        End If
        Select Case type
            Case "rm"
                For i = 0 To roomDataBase.Length - 1
                    If roomDataBase(i)("name") = target Then
                        result = roomDataBase(i).Item(index)
                        Exit For
                    End If
                Next
            Case "mb"
                For i = 0 To mobDataBase.Length - 1
                    If mobDataBase(i)("name") = target Then
                        result = mobDataBase(i).Item(index)
                        Exit For
                    End If
                Next
            Case "sk"
                For i = 0 To skillDataBase.Length - 1
                    If skillDataBase(i)("name") = target Then
                        result = skillDataBase(i).Item(index)
                        Exit For
                    End If
                Next
            Case "eq"
                For i = 0 To equipDataBase.Length - 1
                    If equipDataBase(i)("name") = target Then
                        result = equipDataBase(i).Item(index)
                        Exit For
                    End If
                Next
            Case "ac"
                For i = 0 To accDataBase.Length - 1
                    If accDataBase(i)("name") = target Then
                        result = accDataBase(i).Item(index)
                        Exit For
                    End If
                Next
        End Select
        If result = "" Then
            result = target
        End If
        Return result
    End Function

    ''' <summary>
    ''' Picks the table from the first two characters of the id, so "mb03" searches mobDataBase. If
    ''' the prefix is unknown or no id matches, result is never assigned and Nothing is returned.
    ''' </summary>
    Public Function catchTableFromID(target As String)
        Dim result As Hashtable
        Dim prefix As String = Strings.Left(target, 2)

        Select Case prefix
            Case "rm"
                For i = 0 To roomDataBase.Length - 1
                    If roomDataBase(i)("id") = target Then
                        result = roomDataBase(i)
                        Exit For
                    End If
                Next
            Case "mb"
                For i = 0 To mobDataBase.Length - 1
                    If mobDataBase(i)("id") = target Then
                        result = mobDataBase(i)
                        Exit For
                    End If
                Next
            Case "sk"
                For i = 0 To skillDataBase.Length - 1
                    If skillDataBase(i)("id") = target Then
                        result = skillDataBase(i)
                        Exit For
                    End If
                Next
            Case "eq"
                For i = 0 To equipDataBase.Length - 1
                    If equipDataBase(i)("id") = target Then
                        result = equipDataBase(i)
                        Exit For
                    End If
                Next
            Case "ac"
                For i = 0 To accDataBase.Length - 1
                    If accDataBase(i)("id") = target Then
                        result = accDataBase(i)
                        Exit For
                    End If
                Next
        End Select
        Return result
    End Function

    ''' <summary>
    ''' With no type checkbox ticked it returns right after clearing the list. With both texts empty
    ''' it hands the translated type to readDataBase instead of filtering.
    ''' </summary>
    Public Function search(target As String, elem As String, type As String)
        Dim ci As Globalization.CompareInfo

        searchListBox1.Items.Clear()
        If checkAnyChecked("typeCheck") = False Then
            Return 0
        End If
        If target = "" And elem = "" Then
            type = myTrancelate(type, "mbTomob")
            readDataBase(type)
            Return 0
        End If

        ci = System.Globalization.CultureInfo.CurrentCulture.CompareInfo

        ' type and elem are comma-separated. A type of "mb,sk" scans the mob table and then the
        ' skill table, and s keeps counting across both, so results are appended in table order.
        Dim typeList() As String = type.Split(","c)
        Dim elemList() As String = elem.Split(","c)
        Dim hitFlag As Boolean
        Dim s As Integer
        For v = 0 To typeList.Length - 1
            Dim db() As Hashtable = catchDataBase(typeList(v))
            For u = 0 To db.Length - 1
                hitFlag = False
                If target <> "" Then
                    ' A record hits when target occurs in its name, elements, target or type
                    ' field, compared culture-sensitively and case-sensitively.
                    If ci.IndexOf(db(u).Item("name"), target, Globalization.CompareOptions.None) > -1 Or ci.IndexOf(db(u).Item("elements"), target, Globalization.CompareOptions.None) > -1 Or ci.IndexOf(db(u).Item("target"), target, Globalization.CompareOptions.None) > -1 Or ci.IndexOf(db(u).Item("type"), target, Globalization.CompareOptions.None) > -1 Then
                        hitFlag = True
                    End If
                End If
                ' Element terms are tried only when the text match failed. Any single term found
                ' in elements, target or type is enough, so the terms combine as OR.
                If elem <> "" Then
                    If hitFlag = False Then
                        For i = 0 To elemList.Length - 1
                            If ci.IndexOf(db(u).Item("elements"), elemList(i), Globalization.CompareOptions.None) > -1 Or ci.IndexOf(db(u).Item("target"), elemList(i), Globalization.CompareOptions.None) > -1 Or ci.IndexOf(db(u).Item("type"), elemList(i), Globalization.CompareOptions.None) > -1 Then
                                hitFlag = True
                            End If
                        Next
                    End If
                End If
                If hitFlag = True Then
                    ' searchList1 and the list box are filled at the same position s, so a list
                    ' box index maps straight to its record in searchList1.
                    searchList1(s) = db(u)
                    searchListBox1.Items.Add(db(u).Item("name"))
                    s += 1
                End If
            Next
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Maps a two-letter prefix to its table array. Any other value leaves result unassigned, so
    ''' Nothing is returned.
    ''' </summary>
    Public Function catchDataBase(target As String)
        Dim result() As Hashtable
        Select Case target
            Case "rm"
                result = roomDataBase
            Case "mb"
                result = mobDataBase
            Case "sk"
                result = skillDataBase
            Case "eq"
                result = equipDataBase
            Case "ac"
                result = accDataBase
        End Select
        Return result
    End Function

    ''' <summary>
    ''' Only the order "all" does anything; any other value returns 0 with no change.
    ''' </summary>
    Public Function initRooms(order As String)
        Select Case order
            Case "all"
                Dim ei As Integer
                For ei = 0 To editDataTable.Length - 1
                    initHS(roomData, editDataTable(ei))
                Next
            Case Else
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Blanks every key listed in editMaoTable, then sets the fixed default boss name and the name
    ''' of room 31, which saveEncode writes as the last room.
    ''' </summary>
    Public Function initMao()
        For e = 0 To editMaoTable.Length - 1
            maoData(editMaoTable(e)) = ""
        Next
        maoData("maoName") = "魔王"
        roomData(31)("roomName") = "魔王部屋"
        Return 0
    End Function

    ''' <summary>
    ''' Gives every slot of table a fresh Hashtable holding target mapped to an empty string,
    ''' discarding whatever the slot held before.
    ''' </summary>
    Public Function initHS(table() As Hashtable, target As String)
        For a = 0 To table.Length - 1
            table(a) = New Hashtable
            table(a).Item(target) = ""
        Next
        Return 0
    End Function


    ''' <summary>
    ''' Builds one string of sections split by $a$ (maoData, roomData, freeList), with entries split
    ''' by $b$ and key/value pairs split by $c$. Room fields are split by $d$ instead.
    ''' </summary>
    Public Function saveEncode(targetFile As String)

        Dim freeList() As String
        Dim out As String = ""
        out = out & "maoData" & "$b$" & "maoName" & "$c$" & maoData("maoName")
        out = out & "$c$" & "maoEquip$c$" & maoData("maoEquip")
        out = out & "$c$" & "maoPur$c$" & maoData("maoPur")
        out = out & "$c$" & "maoEquipPur$c$" & maoData("maoEquipPur")
        For a = 1 To 5
            out = out & "$c$maoSkill" & a & "$c$" & maoData("maoSkill" & a)
        Next
        out = out & "$a$roomData"

        For a = 1 To 31
            ' Room numbers are padded to two digits, so room 7 is written as "07". Rooms 1 to 31
            ' are written; index 0 is not.
            out = out & "$b$" & a.ToString.PadLeft(2, "0"c) & "$c$roomName$d$" & roomData(a)("roomName")
            out = out & "$d$" & "accName$d$" & roomData(a)("accName")
            out = out & "$d$" & "roomMemo$d$" & roomData(a)("roomMemo")

            For b = 1 To 5
                out = out & "$d$mobName" & b & "$d$" & roomData(a)("mobName" & b)
                out = out & "$d$" & "mobEquip" & b & "$d$" & roomData(a)("mobEquip" & b)
                out = out & "$d$" & "mobPur" & b & "$d$" & roomData(a)("mobPur" & b)
                out = out & "$d$" & "equipPur" & b & "$d$" & roomData(a)("equipPur" & b)
                ' Skill keys join the mob number and the slot number, so mob 2, slot 3 becomes
                ' "skill23".
                For c = 1 To 4
                    out = out & "$d$skill" & b & c & "$d$" & roomData(a)("skill" & b & c)
                Next
            Next
        Next

        out = out & "$a$freeList"
        ' freeList1 to freeList3 are written in that order. Each list stops at its first empty
        ' string, so items after a gap are not saved.
        For i = 1 To 3
            Select Case i
                Case 3
                    freeList = freeList3
                Case 2
                    freeList = freeList2
                Case 1
                    freeList = freeList1
            End Select
            out = out & "$b$freeList" & i
            For e = 0 To freeList.Length - 1
                If freeList(e) = "" Then
                    Exit For
                End If
                out = out & "$c$" & freeList(e)
            Next

        Next
        DebugTextBox.Text = out
        Dim outQR As String = compressText(out)
        DebugTextBox.Text = outQR
        ' The format is chosen by the last three characters of the path: "png" saves a QR image,
        ' and "txt" overwrites the file with the compressed text plus a newline. Any other ending
        ' writes nothing.
        Select Case Strings.Right(targetFile, 3)
            Case "png"
                saveQR(outQR, targetFile)
            Case "txt"
                saveTextBox.Text = outQR
                Using sw As New IO.StreamWriter(targetFile, False)
                    sw.WriteLine(outQR)
                End Using
        End Select
        Return 0
    End Function
End Class
