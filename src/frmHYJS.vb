''' <summary>
''' Member settlement screen. 新增 opens frmJSCPAdd, which settles one item for the member in
''' TextBox2 and refills the receivables grid.
''' </summary>
Public Class frmHYJS

    Private Sub frmHYJS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        Dim DBCall As New eCommDBCall
        For Each Employee As Employee In DBCall.ShowEmployee()
            ComboBox1.Items.Add(Employee.EmployeeName)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '新增
        frmJSCPAdd.Show()
    End Sub
End Class
