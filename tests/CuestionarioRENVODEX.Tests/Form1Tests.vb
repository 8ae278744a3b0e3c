<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub StartOpensTheWindowWithItsPickersButtonAndReport()
        ' No TestDatabase is set up, so the test expects the window to show without the database.
        Using form As New Form1()
            form.Show()
            Assert.Equal("RENLABEX - Cuestionario RENVODEX", form.Text)
            Assert.Equal(New Date(2021, 1, 1), form.GetIni.Value)
            Assert.Equal(New Date(2021, 12, 31), form.GetFin.Value)
            Assert.Equal("Ejecutar", form.Button1.Text)
            Assert.True(form.ReportViewer1.Visible)
            Assert.Equal("CuestionarioRENVODEX.Report1.rdlc", form.ReportViewer1.LocalReport.ReportEmbeddedResource)
            Dim sources = form.ReportViewer1.LocalReport.DataSources
            ' Each of the 25 sources must wrap a BindingSource named, ignoring case, like the
            ' source itself and viewing that very table of the form's dataset.
            Assert.Equal(25, sources.Count)
            For Each source In sources
                Dim binding = CType(source.Value, BindingSource)
                Assert.Equal(source.Name, binding.DataMember, ignoreCase:=True)
                Assert.Same(form.iMoneyDataSet.Tables(binding.DataMember), CType(binding.List, System.Data.DataView).Table)
            Next
        End Using
    End Sub

End Class
