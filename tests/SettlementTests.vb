''' <summary>Member settlement: frmHYJS from the start window's 会员结算 button, and its 新增, frmJSCPAdd.</summary>
Public Class SettlementTests

    Private Shared Function OpenAdd(ByVal main As frmMain, ByVal member As String) As frmJSCPAdd
        ' Button4 opens frmHYJS. A fresh slip number, the member and the handler 李娜 are filled
        ' before Button1 opens frmJSCPAdd.
        main.Button4.PerformClick()
        Dim js = UI.Screen(Of frmHYJS)()
        js.TextBox1.Text = Db.NewKey("JS")
        js.TextBox2.Text = member
        UI.Pick(js.ComboBox1, "李娜")
        js.Button1.PerformClick()
        Return UI.Screen(Of frmJSCPAdd)()
    End Function

    Private Shared Sub Choose(ByVal f As frmJSCPAdd, ByVal item As String)
        ' First, not Single, is used: the first row whose first cell is item becomes current.
        ' Pumping messages lets the form's binding fill CPMCTextBox and the other fields from it.
        Dim row = f.DataTable1DataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = item)
        f.DataTable1DataGridView.CurrentCell = row.Cells(0)
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Choose_writes_the_slip_its_line_and_the_receivable()
        ' A fresh member key, so frmHYJS lists only the receivable this test creates.
        Dim member = Db.NewKey("HY")
        UI.Run(Sub(main)
                   Dim f = OpenAdd(main, member)
                   ' The item grid lists every HWXX row.
                   Assert.Equal(CInt(Db.Scalar("SELECT COUNT(*) FROM HWXX")), f.DataTable1DataGridView.RowCount)
                   Dim ckd = f.TextBox1.Text
                   ' The slip number starts with CKD followed by the current year.
                   Assert.StartsWith("CKD" & Now.Year, ckd)
                   Choose(f, "WP001")
                   Assert.Equal("液压油", f.CPMCTextBox.Text)
                   f.NumericUpDown1.Value = 3
                   ' With SL 3 and NumericUpDown2 at 8, the receivable gets ZKL 0.8 and JE = 20 ×
                   ' 3 × 0.8 = 48.
                   f.NumericUpDown2.Value = 8
                   f.Button1.PerformClick()
                   Dim slip = Db.Table("SELECT * FROM CKD WHERE BH = @p0", ckd).Rows(0)
                   ' The header stores 零售出库, 总仓, the handler picked on frmHYJS, and 未审核.
                   Assert.Equal({"零售出库", "总仓", "李娜", "未审核"}, {CStr(slip("LX")), CStr(slip("CK")), CStr(slip("JBR")), CStr(slip("ZT"))})
                   Dim line = Db.Table("SELECT * FROM CKDNR WHERE DJBH = @p0", ckd).Rows(0)
                   ' The line copies the item's number, name, GuiG and JLDW from HWXX.
                   Assert.Equal({"WP001", "液压油", "18L", "桶"}, {CStr(line("BH")), CStr(line("CPMC")), CStr(line("GuiG")), CStr(line("JLDW"))})
                   Assert.Equal(3, CInt(line("SL")))
                   Assert.Equal(20D, CDec(line("Price")))
                   Dim ys = Db.Table("SELECT * FROM YS WHERE DJBH = @p0", ckd).Rows.Cast(Of DataRow)().Single()
                   Assert.Equal(member, CStr(ys("Cus")))
                   Assert.Equal("液压油", CStr(ys("XM")))
                   Assert.Equal(20D, CDec(ys("Price")))
                   Assert.Equal(48D, CDec(ys("JE")))
                   Assert.Equal(0.8, CDbl(ys("ZKL")), 6)
                   Assert.Equal(3, CInt(ys("SL")))
                   Assert.Equal("未完成", CStr(ys("ZT")))
                   Assert.Equal("李娜", CStr(ys("JBR")))
                   Dim js = UI.Screen(Of frmHYJS)()
                   ' frmHYJS now lists exactly one YS row, this slip's, and a successful save
                   ' disposes the add screen.
                   Assert.Equal(ckd, CStr(js.DrabeDexDataSet6.YS.Rows.Cast(Of DataRow)().Single()("DJBH")))
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub Choose_needs_a_chosen_item_with_a_price()
        Dim bh = Db.NewKey("FW")
        Dim unpriced = Db.NewKey("WP")
        ' bh has an empty CPLX and unpriced has no Price. Choosing each one gives a different
        ' warning.
        Db.Table("INSERT INTO HWXX (BH, CPLX, CPMC, Price, KCSL, CK) VALUES (@p0, '', N'未分类', 10, 1, N'总仓')", bh)
        Db.Table("INSERT INTO HWXX (BH, CPLX, CPMC, KCSL, CK) VALUES (@p0, N'配件', N'未定价', 1, N'总仓')", unpriced)
        Try
            UI.Run(Sub(main)
                       Dim f = OpenAdd(main, Db.NewKey("HY"))
                       Choose(f, bh)
                       f.Button1.PerformClick()
                       Choose(f, unpriced)
                       f.Button1.PerformClick()
                       Assert.Equal({"请选择一项服务。", "服务价格为空。"}, UI.Messages)
                       ' Neither refused choice writes a CKD slip.
                       Assert.Null(Db.Scalar("SELECT CKDID FROM CKD WHERE BH = @p0", f.TextBox1.Text))
                   End Sub)
        Finally
            ' Both extra items are removed even when the test fails, so other tests see HWXX as
            ' before.
            Db.Table("DELETE FROM HWXX WHERE BH IN (@p0, @p1)", bh, unpriced)
        End Try
    End Sub

    <Fact>
    Public Sub Choose_with_no_items_listed_warns()
        ' HWXX is copied and then emptied, so the add screen lists nothing.
        Dim items = Db.Table("SELECT * FROM HWXX")
        Db.Table("DELETE FROM HWXX")
        Try
            UI.Run(Sub(main)
                       Dim f = OpenAdd(main, Db.NewKey("HY"))
                       f.Button1.PerformClick()
                       Assert.Equal({"服务内容为空。"}, UI.Messages)
                   End Sub)
        Finally
            ' Every column except HWXXID is passed back as @p0, @p1 and so on, in column order, to
            ' put each saved row back.
            Dim cols = items.Columns.Cast(Of DataColumn)().Where(Function(c) c.ColumnName <> "HWXXID").ToList()
            For Each r As DataRow In items.Rows
                Db.Table("INSERT INTO HWXX (" & String.Join(", ", cols.Select(Function(c) c.ColumnName)) & ") VALUES (" &
                         String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")", cols.Select(Function(c) r(c)).ToArray())
            Next
        End Try
    End Sub
End Class
