''' <summary>Hire contract lines: frmHire from the start window's 租赁合同 button, and its 添加, frmHireNR.</summary>
Public Class HireTests

    ''' <summary>Opens contract bh on frmHire, then 添加, and clicks the forklift sn in the list.</summary>
    Private Shared Function AddLine(ByVal main As frmMain, ByVal bh As String, ByVal sn As String) As frmHireNR
        main.Button3.PerformClick()
        Dim hire = UI.Screen(Of frmHire)()
        ' Single throws unless exactly one grid row has bh in its first cell, so a missing or
        ' repeated contract number stops the test here.
        Dim row = hire.HireDataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = bh)
        ' Moving the current cell and pumping messages lets the form's binding move to that row.
        ' The assert on BHTextBox confirms the move before 添加 is pressed, and the asserts that
        ' follow expect the new line under this contract.
        hire.HireDataGridView.CurrentCell = row.Cells(0)
        Application.DoEvents()
        Assert.Equal(bh, hire.BHTextBox.Text)
        hire.Button1.PerformClick()
        Dim f = UI.Screen(Of frmHireNR)()
        ClickForklift(f, sn)
        Return f
    End Function

    Private Shared Sub ClickForklift(ByVal f As frmHireNR, ByVal sn As String)
        ' The serial number is matched in column 4, but the current cell is put on column 2.
        ' Setting CurrentCell raises no Click, so OnClick is raised through UI.Raise, as a user's
        ' click would; the callers then expect the form's fields to hold that forklift's data.
        Dim line = f.HWXX1DataGridView.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(4).Value) = sn)
        f.HWXX1DataGridView.CurrentCell = line.Cells(2)
        UI.Raise(f.HWXX1DataGridView, "OnClick")
    End Sub

    <Fact>
    Public Sub Save_adds_the_forklift_to_the_contract_and_updates_its_rent()
        ' Two forklifts are added: the 待租 one must be offered, and the 外租 one must be left out of
        ' the list.
        Dim sn = Fleet.Add("待租")
        Dim other = Fleet.Add("外租")
        UI.Run(Sub(main)
                   Dim f = AddLine(main, "HT20261201", sn)
                   ' Distinct collapses the statuses to one value when every listed forklift is
                   ' 待租. Any other status makes the sequence longer, and the equality fails.
                   Dim statuses = f.DrabeDexDataSet1.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Status"))).Distinct()
                   Assert.Equal({"待租"}, statuses)
                   Assert.DoesNotContain(other, f.DrabeDexDataSet1.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("SerialNumber"))))
                   Assert.Equal("合力", f.BMTextBox.Text)
                   Assert.Equal("CPD15", f.TextBox1.Text)
                   ' A mode must be picked before saving; 日租 gives the ZuJin of 150 asserted
                   ' below.
                   UI.Pick(f.ComboBox1, "日租")
                   f.Button1.PerformClick()
                   ' UI.Messages holds the text of every message box answered during this Run, so
                   ' exactly one box, the success text, is allowed.
                   Assert.Equal({"记录已经成功添加"}, UI.Messages)
                   Dim line = Db.Table("SELECT * FROM HireNR WHERE SerialNumber = @p0", sn).Rows.Cast(Of DataRow)().Single()
                   Assert.Equal("HT20261201", CStr(line("BH")))
                   Assert.Equal("合力", CStr(line("VehicleTypeName")))
                   Assert.Equal("CPD15", CStr(line("VehicleName")))
                   ' ZiZhong, ZWS, QiSGD and Deposit are never typed here, so the saved values
                   ' come from the clicked forklift's data.
                   Assert.Equal("2800", CStr(line("ZiZhong")))
                   Assert.Equal("1500", CStr(line("ZWS")))
                   Assert.Equal(3000, CInt(line("QiSGD")))
                   Assert.Equal(2000D, CDec(line("Deposit")))
                   Assert.Equal(150D, CDec(line("ZuJin")))
                   ' The contract's ZuJin is stored negative, while frmHire shows the same amount
                   ' positive in TextBox8.
                   Assert.Equal(-300000D, CDec(Db.Scalar("SELECT ZuJin FROM Hire WHERE BH = @p0", "HT20261201")))
                   Dim hire = UI.Screen(Of frmHire)()
                   ' The contract screen is still open underneath, and its HireNR rows now include
                   ' the new line without reopening it.
                   Assert.Contains(sn, hire.DrabeDexDataSet2.HireNR.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("SerialNumber"))))
                   Assert.Equal("300000", hire.TextBox8.Text)
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Save_checks_the_fields_in_order_and_writes_nothing_until_they_pass()
        UI.Run(Sub(main)
                   main.Button3.PerformClick()
                   UI.Screen(Of frmHire)().Button1.PerformClick()
                   Dim f = UI.Screen(Of frmHireNR)()
                   ' Each step clears the check that failed on the previous press, and Save is
                   ' pressed after each one. The first press plus seven steps gives eight
                   ' messages, and their order is the order of the checks.
                   Dim steps As New List(Of Action) From {
                       Sub() f.BMTextBox.Text = "合力",
                       Sub() f.MCTextBox.Text = "SN-X",
                       Sub() f.SLTextBox.Text = "押金",
                       Sub() f.SLTextBox.Text = "2000",
                       Sub() UI.Pick(f.ComboBox1, "日租"),
                       Sub() f.PriceTextBox.Text = "150",
                       Sub()
                           ' TextBox8 gets a number, but the price becomes a non-number, so this
                           ' press still ends in 类型错误.
                           f.TextBox8.Text = "150"
                           f.PriceTextBox.Text = "日租金"
                       End Sub
                   }
                   f.Button1.PerformClick()
                   For Each s In steps
                       s()
                       f.Button1.PerformClick()
                   Next
                   Assert.Equal({"叉车厂牌不能为空！", "叉车型号不能为空！", "押金不能为空", "类型错误", "租赁模式不能为空", "租金不能为空", "类型错误", "类型错误"}, UI.Messages)
                   ' An insert that fails shows its error alone, keeps the screen open and leaves the total.
                   Dim hire = UI.Screen(Of frmHire)()
                   ' The contract total is read before the failing insert, so it can be compared
                   ' afterwards.
                   Dim total = hire.TextBox8.Text
                   f.PriceTextBox.Text = "150"
                   ' Every field check now passes, but with TextBox3 holding text the insert
                   ' itself fails, which gives a ninth message.
                   f.TextBox3.Text = "三米"
                   f.Button1.PerformClick()
                   Assert.Equal(9, UI.Messages.Count)
                   Assert.False(f.IsDisposed)
                   Assert.Equal(total, hire.TextBox8.Text)
                   ' SN-X was only typed and never saved, so no HireNR row may carry it.
                   Assert.Null(Db.Scalar("SELECT HireNRID FROM HireNR WHERE SerialNumber = @p0", "SN-X"))
               End Sub)
    End Sub

    <Fact>
    Public Sub The_mode_chooses_the_rent_of_the_clicked_forklift()
        Dim sn = Fleet.Add("待租")
        ' model:=2 gives the second forklift other rents, seen below as 160 for 台班 instead of 120.
        Dim sn2 = Fleet.Add("待租", model:=2)
        UI.Run(Sub(main)
                   Dim f = AddLine(main, "HT20261202", sn)
                   ' rent picks a mode and reads the rent the form puts in TextBox8 for the
                   ' forklift clicked last.
                   Dim rent = Function(mode As String) As Decimal
                                  UI.Pick(f.ComboBox1, mode)
                                  Return CDec(f.TextBox8.Text)
                              End Function
                   ' For the first forklift, 日租 gives 150, 台班 gives 120 and 月租 gives 3000.
                   Assert.Equal({150D, 120D, 3000D}, {rent("日租"), rent("台班"), rent("月租")})
                   UI.Pick(f.ComboBox1, "台班")
                   ' The mode stays at 台班 while another forklift is clicked, so the rent is
                   ' refilled from the new forklift: 160.
                   ClickForklift(f, sn2)
                   Assert.Equal(160D, CDec(f.TextBox8.Text))
                   f.Button1.PerformClick()
                   Assert.Equal(160D, CDec(Db.Scalar("SELECT ZuJin FROM HireNR WHERE SerialNumber = @p0", sn2)))
                   ' The contract's ZuJin becomes -(3000 × 160) = -480000.
                   Assert.Equal(-(3000D * 160D), CDec(Db.Scalar("SELECT ZuJin FROM Hire WHERE BH = @p0", "HT20261202")))
               End Sub)
    End Sub
End Class
