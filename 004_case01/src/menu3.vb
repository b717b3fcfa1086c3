Imports System.ComponentModel
Public Class menu3
    Dim mDate As Date = Date.Now
    Dim mAcc_no, mName, mTel, mStatus As String
    Dim mBalance As Double = 0.0
    Dim mFound As Boolean = False
    ''' <summary>
    ''' When the account box loses focus, a five-character number is looked up in the master file;
    ''' only a record with that number and status "Active" counts as found, and the fields of that
    ''' record stay in mName and mBalance for the lines below.
    ''' </summary>
    Private Sub TextAcc_no_Validating(sender As Object, e As CancelEventArgs) Handles TextAcc_no.Validating
        'ตรวจสอบเลขที่บัญชี
        Dim num As String = TextAcc_no.Text
        If num.Length <> 5 Then   'ตรวจสอบความยาวต้องเท่ากับ 5
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If
        mFound = False
        ' Each master record is five fields read in this order; it must match the WriteLine order
        ' used when rewriting the master.
        ' Before the first account is opened there is no master file, and nothing is found.
        If My.Computer.FileSystem.FileExists("d://acc-mas.txt") Then
            FileOpen(1, "d://acc-mas.txt", OpenMode.Input)
            Do While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                If mAcc_no = TextAcc_no.Text And mStatus = "Active" Then
                    mFound = True  'พบ
                    ' Locking the number box keeps the account fixed, so cmdSave_Click updates the
                    ' same account that was looked up.
                    TextAcc_no.Enabled = False
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If
        If mFound = False Then   'ตรวจสอบการเปิดบัญชีปกติ 
            MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Exit Sub
        End If
        ' The loop stopped on the match, so these fields still hold the found record rather than
        ' the last one in the file.
        TextName.Text = mName
        TextBalance.Text = Format$(mBalance, "#,##0.00")
        mDate = Date.Now
        TextDate.Text = mDate.Date
        TextTime.Text = TimeOfDay
        TextEnabled()
        TextAmount.Focus()
    End Sub

    Private Sub TextAmount_Validating(sender As Object, e As CancelEventArgs) Handles TextAmount.Validating
        If TextAmount.Text = "" Then
            MessageBox.Show("กรุณากรอกยอดเงินถอน...")
            Exit Sub
        ElseIf Not IsNumeric(TextAmount.Text) OrElse CDbl(TextAmount.Text) > CDbl(TextBalance.Text) Then
            MessageBox.Show("Error...กรุณากรอกยอดเงินถอนใหม่")
            ' A refused amount is cleared, so cmdSave_Click finds it missing.
            TextAmount.Clear()
            Exit Sub
        End If
        Dim mAmount As Double = 0
        mAmount = TextAmount.Text
        TextAmount.Text = Format$(mAmount, "#,##0.00")
        ' With 1,250.00 and 300 the balance becomes 950.00. Disabling the amount box stops a
        ' second validation from taking the amount off again.
        mBalance = mBalance - mAmount
        TextBalance.Text = Format$(mBalance, "#,##0.00")   'ยอดเงินยกมา
        TextAmount.Enabled = False
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click   ' เคลียค่าและกลับสู่เมนูหลัก
        If MessageBox.Show("ต้องการยกเลิก..และกลับสู่เมนูหลัก?",
            "ยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = DialogResult.OK Then
            ' The form is reset before closing, so nothing is kept from this withdrawal.
            TextDefalt()
            Me.Close()
        End If
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' Nothing is saved until an account is found and an amount accepted.
        If TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
            Exit Sub
        End If
        'บันทึกไฟล์ถอนเงิน
        FileOpen(2, "d:\acc-trn.txt", OpenMode.Append)
        WriteLine(2, TextAcc_no.Text, TextDate.Text,
                  TextTime.Text, "W", CDbl(TextAmount.Text))
        FileClose(2)

        'อ่านไฟล์ master 
        FileOpen(1, "d:\acc-mas.txt", OpenMode.Input)
        FileOpen(2, "d:\tmp-mas.txt", OpenMode.Output)
        Do While Not EOF(1)
            Input(1, mAcc_no)
            Input(1, mName)
            Input(1, mTel)
            Input(1, mBalance)
            Input(1, mStatus)
            If mAcc_no = TextAcc_no.Text Then
                mBalance = CDbl(TextBalance.Text)  '*update ยอดเงินคงเหลือ
            End If
            WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)
        Loop
        FileClose(1)
        FileClose(2)
        ' The old master is deleted, then the copy is renamed into its place. RenameFile takes
        ' only the new file name.
        My.Computer.FileSystem.DeleteFile("d:\acc-mas.txt")
        My.Computer.FileSystem.RenameFile("d:\tmp-mas.txt", "acc-mas.txt")
        MessageBox.Show("บันทึกรายการถอนเงิน และอัปเดตยอดเงินคงเหลือเป็นที่เรียบร้อย...")
        TextDefalt()
    End Sub

    ''' <summary>
    ''' Called once an account is found; it opens the amount box for input.
    ''' </summary>
    Sub TextEnabled()
        TextAcc_no.Enabled = False
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state, ready for the next account number.
    ''' </summary>
    Sub TextDefalt()
        TextAcc_no.Enabled = True
        TextName.Enabled = False
        TextAmount.Enabled = False
        TextDate.Enabled = False
        TextTime.Enabled = False
        TextAcc_no.Clear()
        TextName.Clear()
        TextAmount.Clear()
        TextDate.Clear()
        TextTime.Clear()
        TextBalance.Clear()
        TextAcc_no.Focus()
    End Sub

End Class
