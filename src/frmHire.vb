''' <summary>
''' Hire contract screen. The contracts come from the Hire table; the grid below lists the
''' vehicles (HireNR lines) of the contract in BHTextBox, and 添加 adds one through frmHireNR.
''' </summary>
Public Class frmHire

    Private Sub frmHire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.HireTableAdapter.Fill(Me.DrabeDexDataSet2.Hire)
    End Sub

    Private Sub BHTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BHTextBox.TextChanged
        Me.HireNRTableAdapter.FillBYBH(Me.DrabeDexDataSet2.HireNR, BHTextBox.Text)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '添加
        frmHireNR.Show()
    End Sub
End Class
