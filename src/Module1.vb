Imports Microsoft.VisualBasic
Module Module1
    Public DataFile As String
    Public DictFile As String
    Public coln As Integer
    Public selectedlibraries(1000) As String


    'to add code to code text box
    Function addc(ByVal x As String)
        Main.codetxt.Text = Main.codetxt.Text + vbNewLine + x
    End Function
    'to add library to library text box
    Function addl(ByVal z As String)

        ' Case and outer spaces are ignored, so " Numpy" and "numpy" count as one library.
        For xx = 0 To 1000
            'make sure no duplicate level 1 libraries
            If Trim(LCase(z)) = Trim(LCase(selectedlibraries(xx))) Then Exit Function
        Next

        'to select this library to be used in preprocessing 

        For xx = 0 To 1000
            If Trim(selectedlibraries(xx)) = "" Then
                ' If all 1001 slots are full, the library is not stored but is still added to the
                ' text box.
                selectedlibraries(xx) = z
                Exit For
            End If
        Next

        Main.libtxt.Text = Main.libtxt.Text + vbNewLine + z
    End Function
    'to put text inside a quoted Python string : backslashes and apostrophes are escaped
    Function pytext(ByVal t As String) As String
        Return Replace(Replace(t, "\", "\\"), "'", "\'")
    End Function
    Function FolderName(ByVal f As String)
        ' "C:\data\img" gives "img".
        Return f.Split("\"c, "/"c).Last
    End Function
    Function com(ByVal x As String)

        ' "7" becomes "07"; other lengths return Nothing.
        If Len(x) = 2 Then
            com = x
        End If
        If Len(x) = 1 Then
            com = 0 & x
        End If
    End Function

End Module
