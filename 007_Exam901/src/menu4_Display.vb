''' <summary>
''' Loading the form reads records of eight fields each from a sequential text file on file number 1
''' until end of file, and appends the two names, phone, line and email of each record to TextBox1,
''' tab-separated with one record per line; the return button clears the box and closes the form.
''' </summary>
Public Class menu4_Display

    Private mName1, mName2, mLevel, mMajor, mTele, mLine, mEmail, mPict As String

    Private Sub menu4_Display_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        FileOpen(1, "d:\Friend\FS.txt", OpenMode.Input)
        While Not (EOF(1))
            Input(1, mName1)
            Input(1, mName2)
            Input(1, mLevel)
            Input(1, mMajor)
            Input(1, mTele)
            Input(1, mLine)
            Input(1, mEmail)
            Input(1, mPict)
            TextBox1.Text = TextBox1.Text & mName1 & vbTab & mName2 & vbTab _
                & mTele & vbTab & mLine & vbTab & mEmail & vbCrLf
        End While
        FileClose(1)
    End Sub

    Private Sub BtnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturn.Click
        TextBox1.Clear()
        Me.Close()
    End Sub
End Class
