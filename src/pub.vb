Imports System.Security.Cryptography
Imports System.IO
Module pub
    ' Mono's DataGridView reads a column's DataPropertyName only when the column is added, so a
    ' column whose DataPropertyName changed is put back in its place to show the new column.
    Public Sub reloadColumn(ByVal c As DataGridViewColumn)
        Dim g As DataGridView = c.DataGridView, i As Integer = c.Index
        g.Columns.Remove(c)
        g.Columns.Insert(i, c)
    End Sub
    ' Mono's CurrencyManager, on a list reset, pushes the row at the old position to the bound
    ' controls before it moves the position into the new list. When a Filter leaves fewer rows
    ' than that position, the push throws (DataView swallows it): the list keeps its old rows,
    ' position and details, and the next click on it throws. Mono also raises no CurrentChanged
    ' when the list empties, and a bound ListBox loses its highlight on every reset. setFilter
    ' resets the list with the bindings suspended, then brings the bound controls, the
    ' CurrentChanged handlers and the highlight up to date. A sort, when given, is set with it.
    Public Sub setFilter(ByVal bs As BindingSource, ByVal filter As String, Optional ByVal sort As String = Nothing)
        bs.SuspendBinding()
        bs.Filter = filter
        If sort IsNot Nothing Then bs.Sort = sort
        bs.ResumeBinding()
        For Each b As Binding In bs.CurrencyManager.Bindings
            If bs.Count = 0 Then b.Control.Text = "" Else b.ReadValue()
        Next
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        If bs.Count = 0 Then GetType(BindingSource).GetMethod("OnCurrentChanged", flags).Invoke(bs, {EventArgs.Empty})
        GetType(CurrencyManager).GetMethod("OnPositionChanged", flags).Invoke(bs.CurrencyManager, {EventArgs.Empty})
    End Sub
    ''' <summary>
    ''' Wraps LIKE wildcards in brackets and doubles single quotes, e.g. "5%'s" becomes "5[%]''s".
    ''' </summary>
    Public Function EscapeLike(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "["c OrElse c = "]"c OrElse c = "*"c OrElse c = "%"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString().Replace("'", "''")
    End Function
    Public Sub CreateDirtory(ByVal path As String)
        If System.IO.File.Exists(path) = False Then
            Dim parts() As String = path.Split("\")
            Dim str As String = String.Empty
            ' The last segment is treated as the file name, so only its parent folders are
            ' created.
            For i As Integer = 0 To parts.Length - 1 - 1
                str = str & parts(i).Trim & "\"
                If System.IO.Directory.Exists(str) = False Then
                    System.IO.Directory.CreateDirectory(str)
                End If
            Next
        End If
    End Sub
    Public Function FileToMD5(ByVal Path As String) As String
        '文件路径
        Dim oFileStream As New FileStream(Path, FileMode.Open, FileAccess.Read)
        '声明一个MD5加密对象
        Dim md5Hasher As New MD5CryptoServiceProvider()
        '计算文件的 MD5 值来校验文件的完整性
        Dim hash() As Byte
        Try
            hash = md5Hasher.ComputeHash(oFileStream)
        Finally
            oFileStream.Close()
        End Try
        Dim md5 As String = ""
        Dim i As Integer
        For i = 0 To hash.Length - 1
            ' Hex drops leading zeros, so single-digit bytes are padded to keep the result at 32
            ' uppercase characters.
            If Hex(hash(i)).Length = 1 Then
                md5 &= "0" & Hex(hash(i))
            Else
                md5 &= Hex(hash(i))
            End If
        Next
        Return md5
    End Function
    Public Sub Startexe(ByVal filepath As String)
        '启动文件
        Try
            Process.Start(filepath)
        Catch ex As System.Exception
            MessageBox.Show("无法找到[" & filepath & "]文件")
        End Try

    End Sub
    Public Function toInt(ByVal a As Single) As Integer
        ' CLng rounds a*10000 to the nearest whole number, so the quotient can land one above a.
        ' The next line corrects that, giving a floor: 2.99999 gives 3 then 2, and -1.5 gives -1
        ' then -2.
        Dim truncated As Single = CLng(a * 10000) \ 10000
        If truncated > a Then truncated -= 1 '防止单精度导致的出错
        Return truncated
    End Function
    Public Function toIntUp(ByVal a As Double) As Integer
        ' Any fractional part rounds up: 2.3 becomes 3, while 2.0 stays 2.
        If (a - toInt(a)) > 0 Then
            a = toInt(a) + 1
        End If
        a = toInt(a)
        Return a
    End Function
    Public Function FileTrue(ByVal str As String) As Boolean
        Try
            If System.IO.File.Exists(str) = True Then
                Dim fi As New System.IO.FileInfo(str)
                ' Zero-length files count as missing.
                If fi.Length <= 0 Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch exp As System.ApplicationException
            Return False
        End Try


    End Function
    Public Function FileGood(ByVal str As String) As Boolean
        Try
            If System.IO.File.Exists(str) = True Then
                Dim fi As New System.IO.FileInfo(str)
                If fi.Length <= 1 Then '大于1当目标文件从服务器端下载成功时检测
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Catch exp As System.ApplicationException
            Return False
        End Try


    End Function

End Module
