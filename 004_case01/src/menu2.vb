Imports System

Public Class menu2
    ''' <summary>
    ''' Read again each time the date is shown, so it matches the TimeOfDay read beside it.
    ''' </summary>
    Dim mDate As Date = Date.Now
    Dim mAcc_no, mName, mTel, mStatus As String
    Dim mBalance As Double = 0
    Dim mFound As Boolean = False
    Private Sub TextAcc_no_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAcc_no.Validating
        'When user enter the 5 digit of account number
        Dim str As String = TextAcc_no.Text
        If str.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
        Else
            ' Before the first account is opened there is no master file, and nothing is found.
            If My.Computer.FileSystem.FileExists("d://acc-mas.txt") Then
                FileOpen(1, "d://acc-mas.txt", OpenMode.Input)
                While Not EOF(1)
                    Input(1, mAcc_no)
                    Input(1, mName)
                    Input(1, mTel)
                    ' Each record is five fields in this order; all five are read even for a
                    ' non-matching record so the next read starts on an account number.
                    Input(1, mBalance)
                    Input(1, mStatus)
                    ' Only an Active account counts; any other status is reported as not found.
                    If mAcc_no = TextAcc_no.Text And mStatus = "Active" Then
                        mFound = True
                        TextAcc_no.Enabled = False
                        Exit While
                    End If
                End While
                FileClose(1)
            End If
            If mFound = False Then
                MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Else
                ' Reset so the next lookup starts from not found.
                mFound = False
                'The number is found goes next 
                TextEnabled() 'enable text
                'Show date time
                mDate = Date.Now
                TextDate.Text = mDate.Date
                TextTime.Text = TimeOfDay
                'set the value
                TextName.Text = mName
                TextBalance.Text = Format(mBalance, "#,##0.00")
                TextAmount.Focus()
            End If
        End If
    End Sub

    Private Sub TextAmount_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAmount.Validating
        If TextAmount.Text = "" Or Not IsNumeric(TextAmount.Text) Then
            MessageBox.Show("กรุณากรอกยอดเงินฝาก...")
            ' A refused amount is cleared, so cmdSave_Click finds it missing.
            TextAmount.Clear()
        Else
            'Show date time in textbox
            mDate = Date.Now
            TextDate.Text = mDate.Date
            TextTime.Text = TimeOfDay
            'Confirm amount and recomputing the balance
            Dim mAmount As Double = 0
            mAmount = CDbl(TextAmount.Text)
            TextAmount.Text = Format(mAmount, "#,##0.00")
            ' mBalance still holds the matched record's balance, e.g. 1,000.00 + 250 = 1,250.00.
            mBalance = mBalance + mAmount

            TextBalance.Text = Format(mBalance, "#,##0.00")
            TextAmount.Enabled = False
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As System.EventArgs) Handles cmdCancel.Click
        ' If the customer want to cancle back to main menu
        If MessageBox.Show("ต้องการยกเลิก..และกลับสู่เมนูหลัก?", "ยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) _
        = vbOK Then
            TextDefalt()
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As System.EventArgs) Handles cmdSave.Click
        'Save let's write in files
        If TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
        Else
            FileOpen(2, "d:\acc-trn.txt", OpenMode.Append)
            WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "D", CDbl(TextAmount.Text))
            FileClose(2)
            'Update file and renew balance
            FileOpen(1, "d:\acc-mas.txt", OpenMode.Input)
            FileOpen(2, "d:\tmp-mas.txt", OpenMode.Output)
            While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                ' mBalance is overwritten by every record read, so the new balance must come from
                ' TextBalance.
                If mAcc_no = TextAcc_no.Text Then
                    'If Found the account number
                    mBalance = CDbl(TextBalance.Text)
                End If
                'Copy column in the tmp-mas.txt file in any case
                WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)
            End While
            FileClose(1)
            FileClose(2)
            ' The old file is deleted before the rename, because the new name must not already
            ' exist; RenameFile takes only a name and keeps the file in the same folder.
            My.Computer.FileSystem.DeleteFile("d:\acc-mas.txt")
            My.Computer.FileSystem.RenameFile("d:\tmp-mas.txt", "acc-mas.txt")
            'Thank End of process and clear text
            MessageBox.Show("บันทึกรายการฝากเงิน และอัปเดตยอดเงินคงเหลือเป็นที่เรียบร้อย...")
            TextDefalt()
            mBalance = 0
        End If
    End Sub
    Sub TextEnabled()
        TextAcc_no.Enabled = False
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True
    End Sub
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
