''' <summary>
''' Looks up a five-character account number in a master file on drive d:, shows that account's name
''' and balance, and then builds a statement of its transactions in a text listing. The lookup runs
''' when the account box is validated. A match disables that box, and the return button clears the
''' fields and re-enables the box before closing the form. Master records are read as account
''' number, name, phone, balance and status. Transaction records are read as account number, date,
''' time, type code and amount.
''' </summary>
Public Class menu4

    Dim mAcc_no As String
    Dim mName As String
    Dim mTel As String
    Dim mStatus As String
    Dim mBalance As Double = 0
    Dim mFound As Boolean = False

    Dim tAcc_no As String
    Dim tDate As String
    Dim tTime As String
    Dim tType As String
    Dim tText As String
    Dim tText2 As String
    Dim tAmount As Double

    Private Sub TextAcc_no_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAcc_no.Validating
        Dim str As String = TextAcc_no.Text
        'validate---
        If str.Length() <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
            Exit Sub
        End If

        'ถ้าเป็น 5 หลัก
        ' Before the first account is opened there is no master file, and nothing is found.
        If My.Computer.FileSystem.FileExists("d://acc-mas.txt") Then
            FileOpen(1, "d://acc-mas.txt", OpenMode.Input)
            Do While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                ' The loop stops at the first matching record, so that record's fields stay in the
                ' m variables for the display below.
                If mAcc_no = TextAcc_no.Text Then
                    mFound = True
                    TextAcc_no.Enabled = False
                    Exit Do
                End If
            Loop
            FileClose(1)
        End If

        If mFound = False Then
            MessageBox.Show("ไม่พบเลขที่บัญชีดังกล่าว....")
            Exit Sub
        Else
            TextName.Text = mName
            TextBalance.Text = Format(mBalance, "#,##0.00")
            'เปิดไฟล์ธุรกรรม แสดงข้อมูล
            FileOpen(2, "d://acc-trn.txt", OpenMode.Input)
            Do While Not EOF(2)
                Input(2, tAcc_no)
                Input(2, tDate)
                Input(2, tTime)
                Input(2, tType)
                Input(2, tAmount)
                If tAcc_no = TextAcc_no.Text Then
                    ' The type code picks the label and the sign suffix. For example, a deposit of
                    ' 1500 formats as "1,500.00+" and a withdrawal of 1500 as "1,500.00-".
                    If tType = "C" Then
                        tText = "Create Acc."
                        tText2 = Format(tAmount, "#,##0.00+")
                    End If
                    If tType = "D" Then
                        tText = "Deposit    "
                        tText2 = Format(tAmount, "#,##0.00+")
                    End If
                    If tType = "W" Then
                        tText = "Withdrawal "
                        tText2 = Format(tAmount, "#,##0.00-")
                    End If
                    If tType = "X" Then
                        tText = "Closed "
                        tText2 = Format(tAmount, "#,##0.00-")
                    End If
                    ' Padding the fields to 12, 10, 12 and 15 characters lines up each listing
                    ' row, as long as no field is longer than its width.
                    tDate = tDate.PadRight(12)
                    tTime = tTime.PadRight(10)
                    tText = tText.PadRight(12)
                    tText2 = tText2.PadLeft(15)

                    TextListing.Text = TextListing.Text + tDate + tTime + tText + tText2 + vbNewLine
                End If

            Loop
            FileClose(2)
        End If
    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click
        TextAcc_no.Clear()
        TextName.Clear()
        TextBalance.Clear()
        TextBalance.Clear()
        TextListing.Clear()
        ' Re-enabling the box lets a new account number be entered the next time the form is
        ' shown.
        TextAcc_no.Enabled = True
        Me.Close()
    End Sub
End Class
