''' <summary>
''' Clicking Button1 reloads the tables of iMoneyDataSet and then redraws ReportViewer1 from them.
''' Some tables are filled using the values of GetIni and GetFin, so the report follows whatever
''' those two controls hold at the time of the click.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' The viewer is cleared before any table is refilled, so its previous render is discarded
        ' first.
        Me.ReportViewer1.Clear()
        ' These fills take only the target table, so their rows do not depend on GetIni or GetFin.
        Me.p8TableAdapter.Fill(Me.iMoneyDataSet.p8)
        Me.p9TableAdapter.Fill(Me.iMoneyDataSet.p9)
        Me.p10TableAdapter.Fill(Me.iMoneyDataSet.p10)
        Me.p32TableAdapter.Fill(Me.iMoneyDataSet.p32)
        Me.p33TableAdapter.Fill(Me.iMoneyDataSet.p33)
        Me.p34TableAdapter.Fill(Me.iMoneyDataSet.p34)
        Me.p35TableAdapter.Fill(Me.iMoneyDataSet.p35)
        Me.p36TableAdapter.Fill(Me.iMoneyDataSet.p36)
        Me.p38TableAdapter.Fill(Me.iMoneyDataSet.p38)
        Me.p39TableAdapter.Fill(Me.iMoneyDataSet.p39)
        Me.p39_1TableAdapter.Fill(Me.iMoneyDataSet.p39_1)
        ' From here on, GetIni.Value and GetFin.Value are passed as query parameters, so each
        ' click reloads these tables for the current values.
        Me.p22TableAdapter.Fill(Me.iMoneyDataSet.p22, GetIni.Value, GetFin.Value)
        Me.p22_1TableAdapter.Fill(Me.iMoneyDataSet.p22_1, GetIni.Value, GetFin.Value)
        Me.P42TableAdapter.Fill(Me.iMoneyDataSet.P42, GetIni.Value, GetFin.Value)
        Me.P42_1TableAdapter.Fill(Me.iMoneyDataSet.P42_1, GetIni.Value, GetFin.Value)
        Me.P42_2TableAdapter.Fill(Me.iMoneyDataSet.P42_2, GetIni.Value, GetFin.Value)
        Me.P43TableAdapter.Fill(Me.iMoneyDataSet.P43, GetIni.Value, GetFin.Value)
        Me.P43_1TableAdapter.Fill(Me.iMoneyDataSet.P43_1, GetIni.Value, GetFin.Value)
        Me.P43_2TableAdapter.Fill(Me.iMoneyDataSet.P43_2, GetIni.Value, GetFin.Value)
        Me.P46TableAdapter.Fill(Me.iMoneyDataSet.P46, GetIni.Value, GetFin.Value)
        Me.P46_1TableAdapter.Fill(Me.iMoneyDataSet.P46_1, GetIni.Value, GetFin.Value)
        Me.p44TableAdapter.Fill(Me.iMoneyDataSet.p44, GetIni.Value, GetFin.Value)
        Me.p45TableAdapter.Fill(Me.iMoneyDataSet.p45, GetIni.Value, GetFin.Value)
        Me.p37TableAdapter.Fill(Me.iMoneyDataSet.p37)
        Me.RazonSTableAdapter.Fill(Me.iMoneyDataSet.RazonS)

        ' The refresh comes last so the report renders only after every fill above has completed.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
