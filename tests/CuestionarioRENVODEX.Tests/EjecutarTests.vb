''' <summary>
''' Drives Form1's Ejecutar button, and the count queries behind it, against a TestDatabase seeded
''' with SQL. Rows holds six clients, the cities GDL and TIJ (TIJ flagged 1) and one company row.
''' The first test clicks for the default 2021 range and then for 2022, and checks each count
''' table's single Total; Undated lists the counts that no range moves. The second test fills three
''' adapters directly to pin down the edge cases, and the third removes the database between two
''' clicks.
''' </summary>
Public Class EjecutarTests

    ' Six clients spread over the questionnaire's criteria (C006 is deleted), a high-risk city.
    Private Const Rows As String = "
INSERT INTO tCiudad VALUES ('GDL', 0), ('TIJ', 1);
INSERT INTO tCliente (NumEmp, ClaveCliente, Nombre, ClaveSector, ClaveCiudad, IncEnEdoCta, Extranjero, PersonaMoral, Fideicomiso, Eliminado,
 FechaAlta, ClaveRiesgo, ClaveId, IdPersonaAdmon, FecActExp, FecUltAct, FecVencId, FecUltInuI1) VALUES
(1, 'C001', 'Uno', 'S', 'GDL', 1, 0, 0, 0, 0, '2021-03-15 00:00:00', 'B', 'INE', NULL, '2021-06-01 00:00:00', '2021-06-01 00:00:00', '2021-11-30 00:00:00', '2021-08-10 00:00:00'),
(1, 'C002', 'Dos', 'S', 'TIJ', 1, 0, 1, 0, 0, '2021-05-20 00:00:00', 'A', 'ACT', 10, '2022-02-01 00:00:00', '2021-05-20 00:00:00', NULL, '2021-09-01 00:00:00'),
(1, 'C003', 'Tres', 'S', 'GDL', 0, 0, 1, 1, 0, '2022-01-10 00:00:00', NULL, NULL, NULL, NULL, NULL, NULL, NULL),
(1, 'C004', 'Cuatro', 'S', 'TIJ', 1, 1, 0, 0, 0, '2021-12-31 00:00:00', 'C', 'PAS', NULL, '2021-12-31 00:00:00', '2021-12-31 00:00:00', '2022-05-01 00:00:00', '2022-03-03 00:00:00'),
(1, 'C005', 'Cinco', 'S', 'GDL', 1, 0, 0, 0, 0, '2020-07-07 00:00:00', 'B', 'INE', NULL, '2021-01-01 00:00:00', '2022-01-15 00:00:00', '2021-02-28 00:00:00', NULL),
(1, 'C006', 'Seis', 'S', 'TIJ', 1, 0, 0, 0, 1, '2021-04-04 00:00:00', 'B', 'INE', NULL, '2021-04-04 00:00:00', '2021-04-04 00:00:00', '2021-10-10 00:00:00', '2021-04-04 00:00:00');
INSERT INTO tStrucFact (NumEmp, sEmNombre, sEmRFC) VALUES (1, 'Empresa Ejemplo SA', 'EEJ010101AB1');"

    ''' <summary>
    ''' These are the counts no date range changes, written as table=Total pairs separated by single
    ''' spaces, which AssertCounts splits apart.
    ''' </summary>
    Private Const Undated As String = "p8=5 p9=3 p10=2 p32=1 p33=2 p34=1 p35=4 p36=1 p37=4 p38=1 p39=1 p39_1=1"

    ''' <summary>
    ''' Each named table must hold exactly one row, whose Total is compared as an integer so the
    ''' column type doesn't matter; the failure message shows the pair and the value found.
    ''' </summary>
    Private Shared Sub AssertCounts(form As Form1, expected As String)
        For Each pair In expected.Split(" "c)
            Dim table = form.iMoneyDataSet.Tables(pair.Split("="c)(0))
            Assert.Equal(1, table.Rows.Count)
            Assert.True(CInt(pair.Split("="c)(1)) = CInt(table.Rows(0)("Total")), pair & " got " & table.Rows(0)("Total").ToString())
        Next
    End Sub

    <Fact>
    Public Sub EjecutarFillsTheQuestionnaireForThePickedRangeAndShowsTheReport()
        Using database As New TestDatabase(Rows), form As New Form1()
            form.Show()
            form.Button1.PerformClick()
            ' With the default 2021 range, p22=3 counts C001, C002 and C004, the clients added in
            ' 2021 (C006 is deleted, and C003 and C005 fall outside); P46=2 counts C002 and C004,
            ' the ones among them in TIJ.
            AssertCounts(form, Undated & " p22=3 p22_1=1 P42=2 P42_1=1 P42_2=1 P43=3 P43_1=3 P43_2=0 p44=2 p45=3 P46=2 P46_1=1")
            Dim company = form.iMoneyDataSet.RazonS.Rows(0)
            Assert.Equal("Empresa Ejemplo SA", company("sEmNombre"))
            Assert.Equal("EEJ010101AB1", company("sEmRFC"))
            Dim report = form.ReportViewer1.Controls(0).Text
            Assert.Contains("sEmNombre: Empresa Ejemplo SA", report)
            Assert.Contains("p46" & Environment.NewLine & "  Total: 2", report)

            ' Another range changes only the dated counts; pressing again replaces the rows.
            form.GetIni.Value = New Date(2022, 1, 1)
            form.GetFin.Value = New Date(2022, 12, 31)
            form.Button1.PerformClick()
            ' For 2022 only C003 was added in range, so p22 is 1, and as C003 is in GDL, P46 is 0.
            AssertCounts(form, Undated & " p22=1 p22_1=1 P42=1 P42_1=1 P42_2=0 P43=1 P43_1=0 P43_2=1 p44=1 p45=1 P46=0 P46_1=0")
            Assert.Equal(1, form.iMoneyDataSet.RazonS.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub DeletedClientsOutOfRangeDatesAndOtherCitiesNeverCountAndRangeEndsAreInclusive()
        Using database As New TestDatabase("
INSERT INTO tCiudad VALUES ('TIJ', 1), ('MTY', NULL), ('GDL', 0);
INSERT INTO tCliente (NumEmp, ClaveCliente, Nombre, ClaveSector, ClaveCiudad, IncEnEdoCta, Extranjero, PersonaMoral, Fideicomiso, Eliminado, FechaAlta) VALUES
(1, 'A', 'Primer dia', 'S', 'TIJ', 0, 0, 0, 0, 0, '2021-01-01 00:00:00'),
(1, 'B', 'Ultimo dia', 'S', 'TIJ', 0, 0, 0, 0, 0, '2021-12-31 00:00:00'),
(1, 'C', 'Dia anterior', 'S', 'TIJ', 0, 0, 0, 0, 0, '2020-12-31 00:00:00'),
(1, 'D', 'Dia siguiente', 'S', 'TIJ', 0, 0, 0, 0, 0, '2022-01-01 00:00:00'),
(1, 'E', 'Eliminado', 'S', 'TIJ', 0, 0, 0, 0, 1, '2021-06-01 00:00:00'),
(1, 'F', 'Riesgo sin dato', 'S', 'MTY', 0, 0, 0, 0, 0, '2021-06-01 00:00:00'),
(1, 'G', 'Ciudad sin registro', 'S', 'XXX', 0, 0, 0, 0, 0, '2021-06-01 00:00:00'),
(1, 'H', 'Sin ciudad', 'S', NULL, 0, 0, 0, 0, 0, '2021-06-01 00:00:00');")
            Dim data As New iMoneyDataSet()
            Dim p46 As New iMoneyDataSetTableAdapters.P46TableAdapter()
            p46.Fill(data.P46, New Date(2021, 1, 1), New Date(2021, 12, 31))
            ' P46 counts A and B, added on the range's first and last days; C and D fall a day
            ' outside, E is deleted, and F, G and H have a city with no flag, no tCiudad row, or
            ' none at all.
            Assert.Equal(2, data.P46.Rows(0)("Total"))
            Dim p33 As New iMoneyDataSetTableAdapters.p33TableAdapter()
            ' p33 takes no range: it is 4 for A to D, the undeleted TIJ clients.
            p33.Fill(data.p33)
            Assert.Equal(4, data.p33.Rows(0)("Total"))
            Dim p22 As New iMoneyDataSetTableAdapters.p22TableAdapter()
            ' p22 is 5 for A, B, F, G and H, the undeleted clients in range whatever their city.
            p22.Fill(data.p22, New Date(2021, 1, 1), New Date(2021, 12, 31))
            Assert.Equal(5, data.p22.Rows(0)("Total"))
        End Using
    End Sub

    <Fact>
    Public Sub AMissingDatabaseMakesEjecutarThrowAndLeavesTheViewerCleared()
        ' The form outlives the TestDatabase, so the second click runs with the database gone; the
        ' test still requires the viewer to be emptied.
        Using form As New Form1()
            Using database As New TestDatabase(Rows)
                form.Show()
                form.Button1.PerformClick()
                Assert.NotEqual("", form.ReportViewer1.Controls(0).Text)
            End Using
            Assert.Throws(Of FileNotFoundException)(Sub() form.Button1.PerformClick())
            Assert.Equal("", form.ReportViewer1.Controls(0).Text)
        End Using
    End Sub

End Class
