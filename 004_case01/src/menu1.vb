''' <summary>
''' Opens new accounts in two flat files. Each account number is first checked against the
''' comma-separated master file, and the other fields unlock only when the number is unused. The
''' opening amount is checked and stamped with the current date and time. Saving appends a master
''' record and a "C" transaction record. TextEnabled and TextDefalt switch the form between its two
''' states, and mFound carries the lookup result until the duplicate message resets it.
''' </summary>
Public Class menu1

    Dim mAcc_no As String = ""
    Dim mName, mTel, mStatus As String
    Dim mBalance As Double
    Dim mFound As Boolean = False
    Dim mAmount As Double
    ''' <summary>
    ''' Read again when an amount is accepted, so the date matches the TimeOfDay read beside it.
    ''' </summary>
    Dim mDate As Date = Date.Now

    Private Sub TextAcc_no_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAcc_no.Validating
        Dim st As String = TextAcc_no.Text
        ' Only the length is checked here: "1234" is refused and "12345" passes on to the lookup.
        If st.Length <> 5 Then
            MessageBox.Show("เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก")
        Else
            ' Before the first account is saved there is no master file, and every number is free.
            If My.Computer.FileSystem.FileExists("d://acc-mas.txt") Then
                FileOpen(1, "d://acc-mas.txt", OpenMode.Input)
                Do While Not EOF(1)
                    ' Input reads one comma-separated field per call, not one record, so all five
                    ' fields written by cmdSave_Click are read and only the account number is compared.
                    Input(1, mAcc_no)
                    Input(1, mName)
                    Input(1, mTel)
                    Input(1, mBalance)
                    Input(1, mStatus)
                    ' This is an exact string match against the stored first field, so the first
                    ' matching record ends the scan.
                    If mAcc_no = TextAcc_no.Text Then
                        mFound = True
                        Exit Do
                    End If
                Loop
                ' File number 1 is used again by cmdSave_Click, so it must be closed here.
                FileClose(1)
            End If

            If mFound Then
                MessageBox.Show("รหัสบัญชีซ้ำ....โปรดตรวจสอบ")
                ' This reset makes the next lookup start from "not found".
                mFound = False
            Else
                ' The account number is locked so that the number saved is the one just checked.
                TextEnabled()
                TextName.Focus()
            End If

        End If

    End Sub

    Private Sub TextAmount_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextAmount.Validating
        Dim st As String = TextAmount.Text

        If st = "" Or Not IsNumeric(st) Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..")
            ' A refused amount is cleared, so cmdSave_Click finds it missing.
            TextAmount.Clear()
        Else
            mAmount = CDbl(st)
            ' For example, 499.99 is refused and 500 is accepted.
            If mAmount < 500 Then
                MessageBox.Show("ยอดเงินเปิดบัญชีขั้นต่ำ 500 บาท")
                TextAmount.Clear()
            Else
                mDate = Date.Now
                TextDate.Text = mDate.Date
                TextTime.Text = TimeOfDay
                ' For example, 1500 is shown as "1,500.00", and cmdSave_Click parses it back with
                ' CDbl.
                TextAmount.Text = Format(CDbl(TextAmount.Text), "#,##0.00")
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As System.EventArgs) Handles cmdCancel.Click
        Dim st As String = TextAcc_no.Text
        If MessageBox.Show("ต้องการยกเลิก..และกลับสู่เมนูหลัก?", "ยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            TextDefalt()
            Me.Close()
        End If
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As System.EventArgs) Handles cmdSave.Click
        ' The account number is not checked here, because it can only be locked after passing the
        ' lookup.
        If TextName.Text = "" Or TextTel.Text = "" Or TextAmount.Text = "" Or TextDate.Text = "" Or TextTime.Text = "" Then
            MessageBox.Show("กรุณากรอกข้อมูลให้ครบถ้วน")
        Else
            FileOpen(1, "d://acc-mas.txt", OpenMode.Append)
            ' WriteLine quotes strings and separates fields with commas, in the same five-field
            ' order that the lookup reads.
            WriteLine(1, TextAcc_no.Text, TextName.Text, TextTel.Text, CDbl(TextAmount.Text), "Active")
            FileClose(1)

            FileOpen(2, "d://acc-trn.txt", OpenMode.Append)
            ' "C" marks the opening deposit for this account in the transaction file.
            WriteLine(2, TextAcc_no.Text, TextDate.Text, TextTime.Text, "C", CDbl(TextAmount.Text))
            FileClose(2)

            MessageBox.Show("บันทึกข้อมูลเรียบร้อยแล้ว...")
            TextDefalt()
        End If
    End Sub
    Sub TextEnabled()
        TextAcc_no.Enabled = False
        TextName.Enabled = True
        TextTel.Enabled = True
        TextAmount.Enabled = True
        TextDate.Enabled = True
        TextTime.Enabled = True
    End Sub
    ''' <summary>
    ''' This returns the form to its starting state: only the account number is editable, all fields
    ''' are empty, and focus is ready for the next entry.
    ''' </summary>
    Sub TextDefalt()
        TextAcc_no.Enabled = True
        TextName.Enabled = False
        TextTel.Enabled = False
        TextAmount.Enabled = False
        TextDate.Enabled = False
        TextTime.Enabled = False
        TextAcc_no.Clear()
        TextName.Clear()
        TextTel.Clear()
        TextAmount.Clear()
        TextDate.Clear()
        TextTime.Clear()
        TextAcc_no.Focus()

    End Sub
End Class
