''' <summary>
''' Closes an account in two steps. Validating a five-character account number searches the master
''' file for a matching "Active" record, then shows its name and balance. Save then appends an "X"
''' transaction for the displayed amount and rewrites the master file with that account's balance
''' set to zero and its status set to "Closed". The two steps are linked by mFound, which validation
''' sets and a successful Save clears. Cancel and a successful Save both reset the fields through
''' TextDefalt.
''' </summary>
Public Class menu5

    Dim mDate As Date = Date.Now
    Dim mAcc_no, mName, mTel, mStatus As String
    Dim mBalance As Double = 0.0
    Dim mFound As Boolean = False

    Private Sub TextAcc_no_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAcc_no.Validating
        Dim str As String = TextAcc_no.Text
        ' Only the length is checked here, so any five-character entry goes on to the lookup.
        If Not (str.Length = 5) Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
        Else
            mFound = False
            ' Before the first account is opened there is no master file, and nothing is found.
            If My.Computer.FileSystem.FileExists("d://acc-mas.txt") Then
                FileOpen(1, "d://acc-mas.txt", OpenMode.Input)
                ' Each record is five comma-delimited fields in the order WriteLine wrote them.
                ' The loop stops at the first match, which leaves that record's name and balance
                ' in the fields for display.
                While Not EOF(1)
                    Input(1, mAcc_no)
                    Input(1, mName)
                    Input(1, mTel)
                    Input(1, mBalance)
                    Input(1, mStatus)
                    ' A matching account whose status is anything other than "Active" is treated
                    ' as not found.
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
                TextAcc_no.Enabled = False
                mDate = Date.Now
                TextDate.Text = mDate.Date
                TextTime.Text = TimeOfDay
                TextDate.Enabled = True
                TextTime.Enabled = True
                TextName.Text = mName
                ' The balance is shown with separators, for example 1234.5 as "1,234.50". Save
                ' later parses this text back with CDbl.
                TextAmount.Text = Format(mBalance, "#,##0.00")
                TextAmount.Focus()
            End If
        End If

    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        If MessageBox.Show("ต้องการยกเลิก..และกลับสู่เมนูหลัก?", "ยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            TextDefalt()
            Me.Close()
        End If
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        If mFound = False Then
            MessageBox.Show("กรุณากรอกเลขที่บัญชี")
        Else
            TextAcc_no.Enabled = True
            FileOpen(2, "d:\acc-trn.txt", OpenMode.Append)
            WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "X", CDbl(TextAmount.Text))
            FileClose(2)

            ' Every record is copied in order to the temporary file, and only the record with the
            ' matching account number is changed.
            FileOpen(1, "d:\acc-mas.txt", OpenMode.Input)
            FileOpen(2, "d:\tmp-mas.txt", OpenMode.Output)
            While Not EOF(1)
                Input(1, mAcc_no)
                Input(1, mName)
                Input(1, mTel)
                Input(1, mBalance)
                Input(1, mStatus)
                If mAcc_no = TextAcc_no.Text Then      'เจอเลขที่บัญชีในตาราง
                    mBalance = 0.0
                    mStatus = "Closed"
                End If
                WriteLine(2, mAcc_no, mName, mTel, mBalance, mStatus)
            End While
            FileClose(1)
            FileClose(2)

            ' The old master file is deleted first, so the rename to its name can succeed. The
            ' rename keeps the file in the same folder.
            My.Computer.FileSystem.DeleteFile("d:\acc-mas.txt")
            My.Computer.FileSystem.RenameFile("d:\tmp-mas.txt", "acc-mas.txt")

            MessageBox.Show("บัญชีได้ถูกปิดเรียบร้อยแล้ว" & vbCrLf + _
                            "พร้อมยอดเงินที่ถอนในบัญชีทั้งหมด....")

            mBalance = 0.0
            ' The closed account is done with; Save waits for the next account to be found.
            mFound = False
            TextDefalt()

        End If
    End Sub


    ''' <summary>
    ''' Restores the starting state, with every field empty and only the account number editable.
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

    End Sub


End Class
