''' <summary>
''' Reads two text files line by line and pairs them into CompareLines rows, one for each line of
''' the longer file, each flagged when its two strings differ. All of the work happens in the
''' constructor. It loads both files through GetListFromFile, returns early with no rows on a bad
''' path or a read failure, and shows a message box when no row differs. GetAll and GetDiff then
''' expose the stored rows.
''' </summary>
Public Class clsCompareFiles

    ''' <summary>
    ''' One comparison row: strLine1 comes from the longer file (file 1 on a tie), and strLine2
    ''' comes from the shorter file, or is "-Null-" past its end.
    ''' </summary>
    Public Structure CompareLines
        Dim strLine1 As String
        Dim strLine2 As String
        Dim blnDiff As Boolean

    End Structure

    Dim lstCompareLines As New List(Of CompareLines)

    Public ReadOnly Property GetAll As List(Of CompareLines)
        Get
            Return lstCompareLines
        End Get
    End Property

    Public ReadOnly Property GetDiff As List(Of CompareLines)
        Get
            Dim lstDiffLines As List(Of CompareLines)

            ' FindAll builds a new list on every read, holding only the rows whose blnDiff is
            ' True.
            lstDiffLines = lstCompareLines.FindAll(Function(p) p.blnDiff = True)
            Return lstDiffLines
        End Get
    End Property

    Sub New(ByVal strFilePath1 As String, ByVal strFilePath2 As String)
        Dim lst1 As List(Of String)
        Dim lst2 As List(Of String)
        Dim blnDiff As Boolean

        If strFilePath1.Length <> 0 And (IO.File.Exists(strFilePath1) = True) Then
            lst1 = GetListFromFile(strFilePath1)
            If lst1.Count > 0 AndAlso lst1(0) = "Error" Then
                Return
            End If
        Else
            MsgBox("File1 path invalid")
            Return
        End If

        If strFilePath2.Length <> 0 And (IO.File.Exists(strFilePath2) = True) Then
            lst2 = GetListFromFile(strFilePath2)
            If lst2.Count > 0 AndAlso lst2(0) = "Error" Then
                Return
            End If
        Else
            MsgBox("File2 path invalid")
            Return
        End If

        Dim lstBig As List(Of String)
        Dim lstSmall As List(Of String)

        If lst1.Count >= lst2.Count Then
            lstBig = lst1
            lstSmall = lst2
        Else
            lstBig = lst2
            lstSmall = lst1
        End If

        blnDiff = False

        For i As Integer = 0 To lstBig.Count - 1
            Dim obj As CompareLines

            obj.strLine1 = lstBig(i)
            If i <= lstSmall.Count - 1 Then
                obj.strLine2 = lstSmall(i)
            Else
                ' Past the end of the shorter file the placeholder is used, so 5 lines against 3
                ' gives rows 3 and 4 the text "-Null-", and both are flagged as different.
                obj.strLine2 = "-Null-"
            End If


            obj.blnDiff = obj.strLine1 <> obj.strLine2

            If obj.blnDiff = True Then
                blnDiff = True
            End If

            lstCompareLines.Add(obj)
        Next i

        If blnDiff = False Then
            MsgBox("Files are identical")
        End If

    End Sub

    Private Function GetListFromFile(ByVal strFileName As String) As List(Of String)
        Dim strLine As String
        Dim srReader As IO.StreamReader
        Dim lst As New List(Of String)


        Try
            srReader = IO.File.OpenText(strFileName)
            strLine = ""
            ' Peek returns -1 at end of stream, so an empty file yields an empty list.
            Do While srReader.Peek() >= 0
                strLine = srReader.ReadLine()
                lst.Add(strLine)
            Loop
            srReader.Close()

        Catch ex As Exception
            MsgBox("Error loading file" & vbCrLf & strFileName)
            lst.Clear()
            ' On any read exception the list becomes the single entry "Error", which the
            ' constructor checks as its failure signal.
            lst.Add("Error")
        Finally


        End Try

        Return lst

    End Function

End Class
