Partial Public Class form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The save code: the text's UTF-8 bytes deflated and written as Base64, one line of ASCII.
    ''' </summary>
    Function compressText(text As String) As Object
        Dim bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(text)
        Using ms As New IO.MemoryStream
            Using ds As New IO.Compression.DeflateStream(ms, IO.Compression.CompressionMode.Compress)
                ds.Write(bytes, 0, bytes.Length)
            End Using
            Return Convert.ToBase64String(ms.ToArray)
        End Using
    End Function

    'コードをQRコードの画像(PNG)で書き出す
    Function saveQR(code As String, file As String) As Object
        Dim writer As New ZXing.BarcodeWriter
        writer.Format = ZXing.BarcodeFormat.QR_CODE
        writer.Options = New ZXing.QrCode.QrCodeEncodingOptions With {.Width = 600, .Height = 600}
        Using bmp As Bitmap = writer.Write(code)
            bmp.Save(file, System.Drawing.Imaging.ImageFormat.Png)
        End Using
        Return 0
    End Function

    ''' <summary>
    ''' The path chosen in SaveFileDialog1, or "" when cancelled. "file" offers a QR image or a
    ''' code text, "ss" a bitmap. The dialog starts in saveDir, made when it is missing.
    ''' </summary>
    Function saveFile(order As String) As Object
        IO.Directory.CreateDirectory(saveDir)
        SaveFileDialog1.InitialDirectory = IO.Path.GetFullPath(saveDir)
        Select Case order
            Case "file"
                SaveFileDialog1.Filter = "QRコード (*.png)|*.png|コード (*.txt)|*.txt"
            Case "ss"
                SaveFileDialog1.Filter = "ビットマップ (*.bmp)|*.bmp"
        End Select
        If SaveFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Return SaveFileDialog1.FileName
        End If
        Return ""
    End Function

    '読み込むQRコードかコードのファイル、キャンセルは""
    Function openFile() As Object
        Using dialog As New OpenFileDialog
            dialog.Filter = "QRコード・コード (*.png;*.txt)|*.png;*.txt"
            dialog.InitialDirectory = IO.Path.GetFullPath(saveDir)
            If dialog.ShowDialog(Me) = DialogResult.OK Then
                Return dialog.FileName
            End If
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' Puts back a dungeon written by saveEncode. target is a QR image (png), a code text (txt)
    ''' or the code itself; "" changes nothing. Everything is cleared first, so the code replaces
    ''' the dungeon rather than merging into it.
    ''' </summary>
    Function loadFile(target As String) As Object
        Dim code As String = target
        Dim text As String

        If target = "" Then
            Return 0
        End If
        Select Case Strings.Right(target, 3)
            Case "png"
                Using bmp As New Bitmap(target)
                    code = New ZXing.BarcodeReader().Decode(bmp).Text
                End Using
            Case "txt"
                code = IO.File.ReadAllText(target).Trim
        End Select

        'compressTextの逆
        Using ds As New IO.Compression.DeflateStream(New IO.MemoryStream(Convert.FromBase64String(code)), IO.Compression.CompressionMode.Decompress)
            Using sr As New IO.StreamReader(ds, System.Text.Encoding.UTF8)
                text = sr.ReadToEnd
            End Using
        End Using

        clearOfAllClear()
        Dim sections() As String = Split(text, "$a$")

        '魔王 maoData$b$key$c$value$c$key$c$value...
        Dim pairs() As String = Split(Split(sections(0), "$b$")(1), "$c$")
        For i As Integer = 0 To pairs.Length - 2 Step 2
            maoData(pairs(i)) = pairs(i + 1)
            editData(pairs(i)) = pairs(i + 1)
        Next

        '部屋 roomData$b$01$c$key$d$value$d$key$d$value...
        Dim records() As String = Split(sections(1), "$b$")
        For r As Integer = 1 To records.Length - 1
            Dim record() As String = Split(records(r), "$c$")
            pairs = Split(record(1), "$d$")
            For i As Integer = 0 To pairs.Length - 2 Step 2
                roomData(CInt(record(0)))(pairs(i)) = pairs(i + 1)
            Next
        Next

        'フリーリスト freeList$b$freeList1$c$id$c$id...
        records = Split(sections(2), "$b$")
        For r As Integer = 1 To records.Length - 1
            Dim items() As String = Split(records(r), "$c$")
            For i As Integer = 1 To items.Length - 1
                Select Case items(0)
                    Case "freeList1" : freeList1 = addListAndBox(freeList1, freeListBox1, items(i))
                    Case "freeList2" : freeList2 = addListAndBox(freeList2, freeListBox2, items(i))
                    Case "freeList3" : freeList3 = addListAndBox(freeList3, freeListBox3, items(i))
                End Select
            Next
        Next

        For i As Integer = 1 To 31
            outToRoom(i)
        Next
        loadEdit(nowRoomNum)
        Return 0
    End Function
End Class
