''' <summary>
''' Puts forklifts into the register through the program's own VehicleItemTableAdapter, for the
''' tests that need some to exist.
''' </summary>
Public NotInheritable Class Fleet
    ''' <summary>Adds one forklift, by default of model CPD15 (VehicleID 1, brand 合力), and returns its serial number.</summary>
    Public Shared Function Add(ByVal status As String, Optional ByVal branch As String = "总部", Optional ByVal model As Integer = 1) As String
        Dim sn = Db.NewKey("SN")
        Dim ta As New drabeDexDataSet1TableAdapters.VehicleItemTableAdapter()
        ta.InsertQuery(model, sn, Today, 50000D, status, "坐驾式", "DP1", "", branch, "张伟", "", 0.0, 500.0, Today, "1500", "2800", "3000", "1900", "2050", "1080", "电动", "", "", "18x7-8", "15x4.5-8", "", "", "", "电动平衡重")
        Return sn
    End Function

    ''' <summary>Lists the register by serial number through the screen's own query (查询, 自编号).</summary>
    Public Shared Sub Find(ByVal f As frmVehicle, ByVal sn As String)
        f.ToolStripComboBox1.Text = "自编号"
        f.ToolStripTextBox1.Text = sn
        f.ToolStripButton5.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>The text of the newest PDF that the printer stand-in writes, waiting for it to land.</summary>
    Public Shared Function PrintedAfter(ByVal since As Date) As String
        Dim dir = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        For i As Integer = 1 To 60
            Threading.Thread.Sleep(500)
            Dim pdf = If(IO.Directory.Exists(dir), New IO.DirectoryInfo(dir).GetFiles("*.pdf").Where(Function(x) x.LastWriteTime >= since AndAlso x.Length > 0).OrderBy(Function(x) x.LastWriteTime).LastOrDefault(), Nothing)
            If pdf IsNot Nothing Then
                Threading.Thread.Sleep(500)
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim text = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return text
            End If
        Next
        Return ""
    End Function
End Class
