Imports case01

''' <summary>The bank screens, each opened from the main menu as a user opens it.</summary>
Public Class BankTests
    Inherits UiTest

    ''' <summary>
    ''' Expected message text when a lookup finds no such account; both the closed-account test and
    ''' the empty-master test expect it.
    ''' </summary>
    Private Const NotFound = "ไม่พบเลขที่บัญชีดังกล่าว...."
    ''' <summary>
    ''' Master records in the quoted comma-separated layout: number, name, phone, balance, status;
    ''' Account2's balance 10000 is reused later as a typed account number.
    ''' </summary>
    Private Const Account1 = """00001"",""name"",""phone"",1500,""Active"""
    Private Const Account2 = """00002"",""other"",""0899"",10000,""Active"""
    ''' <summary>
    ''' xUnit builds a new instance of the test class for each test, so each test gets its own menu.
    ''' </summary>
    Private ReadOnly Menu As New menuMain()

    Public Sub New()
        ' The menu is shown so that clicking its buttons behaves as it would for a user.
        Menu.Show()
    End Sub

    ''' <summary>
    ''' Clicks a menu button, then returns the one open form of type T; Single throws if none or
    ''' more than one is open, so a test opens each screen type at most once.
    ''' </summary>
    Private Function Open(Of T As Form)(button As String) As T
        Click(Menu, button)
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Replaces the empty master file that the base constructor created with exactly two accounts.
    ''' </summary>
    Private Sub Seed()
        IO.File.WriteAllLines(Drive("acc-mas.txt"), {Account1, Account2})
    End Sub

    Private Function Lines(file As String) As String()
        Return IO.File.ReadAllLines(Drive(file))
    End Function

    <Fact>
    Public Sub MainMenuOpensEachScreen()
        ' After all five clicks, the open forms other than the menu, sorted by name, must be
        ' exactly menu1 to menu5: each button opens its own screen and none opens two.
        For i = 1 To 5
            Click(Menu, "cmdMenu" & i)
        Next
        Assert.Equal({"menu1", "menu2", "menu3", "menu4", "menu5"},
                     Application.OpenForms.OfType(Of Form).Select(Function(f) f.Name).Where(Function(n) n <> "menuMain").OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub OpenAccountWritesMasterAndTransaction()
        ' The first account is opened before the master file exists.
        IO.File.Delete(Drive("acc-mas.txt"))
        Dim s = Open(Of menu1)("cmdMenu1")
        ' Type tabs out after setting the text, so each field's leave-time validation runs before
        ' the next step.
        Type(s.Controls("TextAcc_no"), "00001")
        Type(s.Controls("TextName"), "name")
        Type(s.Controls("TextTel"), "phone")
        Type(s.Controls("TextAmount"), "1500")
        ' On leaving the box, the amount 1500 is reformatted with a thousands separator and two
        ' decimals.
        Assert.Equal("1,500.00", s.Controls("TextAmount").Text)
        Click(s, "cmdSave")
        ' The master file is created from nothing with the one new record, balance stored
        ' unformatted.
        Assert.Equal({"""00001"",""name"",""phone"",1500,""Active"""}, Lines("acc-mas.txt"))
        ' The two middle fields are left open by the pattern because they come from the clock; the
        ' code is C and the amount is the opening 1500.
        Assert.Matches("^""00001"",""[^""]+"",""[^""]+"",""C"",1500$", Lines("acc-trn.txt").Single())
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว..."}, Messages)
    End Sub

    <Fact>
    Public Sub OpenAccountRefusesTakenShortNumbersBadAmountsAndGaps()
        Seed()
        Dim s = Open(Of menu1)("cmdMenu1")
        ' A number already in the master keeps the rest of the form disabled.
        Type(s.Controls("TextAcc_no"), "00001")
        Assert.False(s.Controls("TextName").Enabled)
        ' A four-digit number is refused in the same way, with its own message.
        Type(s.Controls("TextAcc_no"), "0002")
        Assert.False(s.Controls("TextName").Enabled)
        ' 10000 is another account's balance, not an account number, so it is free.
        Type(s.Controls("TextAcc_no"), "10000")
        Assert.True(s.Controls("TextName").Enabled)
        ' "abc" and then 499 are each refused with their own message; the empty TextDate shows
        ' that no save step has run.
        Type(s.Controls("TextAmount"), "abc")
        Type(s.Controls("TextAmount"), "499")
        Assert.Equal("", s.Controls("TextDate").Text)
        Click(s, "cmdSave")
        Type(s.Controls("TextName"), "name")
        Type(s.Controls("TextTel"), "phone")
        Type(s.Controls("TextAmount"), "1500")
        ' Overwriting a valid 1500 with 499 is refused again, so the save that follows still finds
        ' the form incomplete.
        Type(s.Controls("TextAmount"), "499")
        Click(s, "cmdSave")
        ' Nothing was written: the master still holds exactly the two seeded accounts.
        Assert.Equal({Account1, Account2}, Lines("acc-mas.txt"))
        ' One message per refusal above, in order: taken number, short number, non-numeric amount,
        ' low amount, incomplete save, low amount again, incomplete save again.
        Assert.Equal({"รหัสบัญชีซ้ำ....โปรดตรวจสอบ", "เลขที่บัญชีต้องเป็นตัวเลข 5 หลัก", "กรุณากรอกข้อมูลให้ถูกต้อง..",
                      "ยอดเงินเปิดบัญชีขั้นต่ำ 500 บาท", "กรุณากรอกข้อมูลให้ครบถ้วน",
                      "ยอดเงินเปิดบัญชีขั้นต่ำ 500 บาท", "กรุณากรอกข้อมูลให้ครบถ้วน"}, Messages)
    End Sub

    <Fact>
    Public Sub DepositAddsToBalanceOfThatAccountOnly()
        Seed()
        Dim s = Open(Of menu2)("cmdMenu2")
        ' Looking up the number fills in the name and the balance shown from the master record.
        Type(s.Controls("TextAcc_no"), "00001")
        Assert.Equal("name", s.Controls("TextName").Text)
        Assert.Equal("1,500.00", s.Controls("TextBalance").Text)
        Type(s.Controls("TextAmount"), "abc")
        ' The bad amount produces its own message, and the save that follows is refused as
        ' incomplete.
        Click(s, "cmdSave")
        Assert.Equal({"กรุณากรอกยอดเงินฝาก...", "กรุณากรอกข้อมูลให้ครบถ้วน"}, Messages)
        Type(s.Controls("TextAmount"), "250")
        ' The balance box previews the new total before saving: 1500 + 250 = 1750.
        Assert.Equal("1,750.00", s.Controls("TextBalance").Text)
        Click(s, "cmdSave")
        ' Only the deposited account's line changes; the other record is rewritten unchanged.
        Assert.Equal({Account1.Replace("1500", "1750"), Account2}, Lines("acc-mas.txt"))
        Assert.Matches("^""00001"",""[^""]+"",""[^""]+"",""D"",250$", Lines("acc-trn.txt").Single())
    End Sub

    <Fact>
    Public Sub WithdrawTakesFromBalanceButNotMoreThanIt()
        Seed()
        Dim s = Open(Of menu3)("cmdMenu3")
        ' Saving before any number is entered yields the first incomplete-data message.
        Click(s, "cmdSave")
        Type(s.Controls("TextAcc_no"), "00001")
        Type(s.Controls("TextAmount"), "abc")
        ' Both "abc" and 2000, which exceeds the 1500 balance, raise the same withdrawal error and
        ' leave the balance preview at 1500.
        Type(s.Controls("TextAmount"), "2000")
        Assert.Equal("1,500.00", s.Controls("TextBalance").Text)
        Click(s, "cmdSave")
        ' The refused save writes no transaction file at all.
        Assert.False(IO.File.Exists(Drive("acc-trn.txt")))
        Type(s.Controls("TextAmount"), "200")
        ' A valid amount updates the preview: 1500 − 200 = 1300.
        Assert.Equal("1,300.00", s.Controls("TextBalance").Text)
        Click(s, "cmdSave")
        Assert.Equal({Account1.Replace("1500", "1300"), Account2}, Lines("acc-mas.txt"))
        Assert.Matches("^""00001"",""[^""]+"",""[^""]+"",""W"",200$", Lines("acc-trn.txt").Single())
        ' After a successful save the form no longer holds a complete entry, so saving again is
        ' refused as incomplete.
        Click(s, "cmdSave")
        Assert.Equal({"กรุณากรอกข้อมูลให้ครบถ้วน", "Error...กรุณากรอกยอดเงินถอนใหม่", "Error...กรุณากรอกยอดเงินถอนใหม่",
                      "กรุณากรอกข้อมูลให้ครบถ้วน", "บันทึกรายการถอนเงิน และอัปเดตยอดเงินคงเหลือเป็นที่เรียบร้อย...", "กรุณากรอกข้อมูลให้ครบถ้วน"}, Messages)
    End Sub

    <Fact>
    Public Sub StatementListsTheAccountsTransactions()
        Seed()
        ' Four rows for account 00001 with codes C, D, W and X, plus one row for another account
        ' that the statement must leave out.
        IO.File.WriteAllLines(Drive("acc-trn.txt"), {
            """00001"",""12/16/2026"",""09:00:00"",""C"",1500", """00002"",""12/16/2026"",""09:01:00"",""C"",900",
            """00001"",""12/16/2026"",""09:05:00"",""D"",250", """00001"",""12/17/2026"",""10:00:00"",""W"",200",
            """00001"",""12/18/2026"",""11:30:00"",""X"",1550"})
        Dim s = Open(Of menu4)("cmdMenu4")
        Type(s.Controls("TextAcc_no"), "00001")
        ' The balance shown comes from the master record (1500), not from summing the
        ' transactions.
        Assert.Equal("1,500.00", s.Controls("TextBalance").Text)
        ' Rows keep file order; C and D map to Create Acc. and Deposit with a trailing +, W and X
        ' map to Withdrawal and Closed with a trailing −, and amounts are right-aligned with
        ' separators.
        Assert.Equal("12/16/2026  09:00:00  Create Acc.       1,500.00+" & vbCrLf &
                     "12/16/2026  09:05:00  Deposit             250.00+" & vbCrLf &
                     "12/17/2026  10:00:00  Withdrawal          200.00-" & vbCrLf &
                     "12/18/2026  11:30:00  Closed            1,550.00-" & vbCrLf, s.Controls("TextListing").Text)
    End Sub

    <Fact>
    Public Sub ClosedAccountIsZeroedAndNoLongerFound()
        Seed()
        Dim s = Open(Of menu5)("cmdMenu5")
        Type(s.Controls("TextAcc_no"), "00001")
        ' The close screen shows the whole balance as the amount to be paid out.
        Assert.Equal("1,500.00", s.Controls("TextAmount").Text)
        Click(s, "cmdSave")
        ' The record is kept but rewritten with balance 0 and status Closed; the other account is
        ' untouched.
        Assert.Equal({"""00001"",""name"",""phone"",0,""Closed""", Account2}, Lines("acc-mas.txt"))
        ' The closing transaction records the balance paid out, 1500, under code X.
        Assert.Matches("^""00001"",""[^""]+"",""[^""]+"",""X"",1500$", Lines("acc-trn.txt").Single())
        ' A second save with the form now empty asks for an account number.
        Click(s, "cmdSave")
        Type(Open(Of menu2)("cmdMenu2").Controls("TextAcc_no"), "00001")
        Type(Open(Of menu3)("cmdMenu3").Controls("TextAcc_no"), "00001")
        ' Skip(1) drops the first save's confirmation; the closed account is then not found by
        ' deposit or by withdraw.
        Assert.Equal({"กรุณากรอกเลขที่บัญชี", NotFound, NotFound}, Messages.Skip(1))
    End Sub

    <Fact>
    Public Sub LookupsBeforeAnyAccountFindNothing()
        ' Removes even the empty master file that the base constructor created, so every lookup
        ' screen has to cope with the file being absent.
        IO.File.Delete(Drive("acc-mas.txt"))
        Type(Open(Of menu2)("cmdMenu2").Controls("TextAcc_no"), "00001")
        Type(Open(Of menu3)("cmdMenu3").Controls("TextAcc_no"), "00001")
        Type(Open(Of menu4)("cmdMenu4").Controls("TextAcc_no"), "00001")
        Type(Open(Of menu5)("cmdMenu5").Controls("TextAcc_no"), "00001")
        ' All four lookup screens report not found instead of failing, one message each, in
        ' opening order.
        Assert.Equal({NotFound, NotFound, NotFound, NotFound}, Messages)
    End Sub
End Class
