' The program's own Jet SQL (TotalcdvTableAdapter, TotalreportTableAdapter) run through the OleDb
' stand-in, and the Jet rules that stand-in rests on.
Imports Carnet_Bleu
Imports Carnet_Bleu.Carnet_de_volDataSetTableAdapters

Public Class LogbookSqlTests

    ' Page 6 of logbook 1 with two flights: 1h30 + 0h45 dual, 0h45 + 0h30 solo, 1 + 2 landings.
    <Fact>
    Public Sub Page_totals_of_two_flights()
        Db.Fresh()
        Const Flight As String = "UPDATE Pagecdv SET D_ATE = ?, JDC = ?, JSOLO = ?, ATTERRO = ?, TJ_DC = ?, TJ_SOLO = ?, T_ATT = ?, TIFR = 0 WHERE NMRCARNET = 1 AND P_AGE = 6 AND LIGNE = ?"
        Db.Exec(Flight, #1/5/2024#, 1.3, 0.45, 1, 1.3, 0.45, 1, 1)
        Db.Exec(Flight, #1/6/2024#, 0.45, 0.3, 2, 2.15, 1.15, 3, 2)

        ' The running totals of line 2, as cdv shows them (cdv.LogbookExportAndStartup.vb).
        Dim perf = New TotalcdvTableAdapter().GetDataByPerf(1, 6, 2)(0)
        Assert.Equal({"2h 15", "1h 15", "3"}, {perf.SJDCtxt, perf.SJSOLOtxt, perf.SATTERROtxt})
        ' The totals summed over the flights, up to page 6.
        Dim reports As New TotalreportTableAdapter()
        Dim report As New Carnet_de_volDataSet.TotalreportDataTable()
        reports.Fill(report, 6, 1, 1)
        Assert.Equal({"2h15", "1h15", "0h00", "3"}, {report(0).SJDCtxt, report(0).SJSOLOtxt, report(0).SEQJtxt, report(0).SATTERROtxt})
        Assert.Equal(3.0, reports.GetTotalHeures(6, 1, 1))
        Assert.Equal(30.0, reports.GetTotalMinutes(6, 1, 1))
        Assert.Equal(#1/6/2024#, Db.Exec("SELECT MAX(D_ATE) FROM Pagecdv WHERE D_ATE > ?", #1/5/2024#))
    End Sub

    <Fact>
    Public Sub Jet_rules()
        Db.Fresh()
        Assert.Equal("2 4 -2 -2", Db.Exec("SELECT cint(2.5) & ' ' & cint(3.5) & ' ' & cint(-2.5) & ' ' & fix(-2.7)"))
        Assert.Equal("12h 05", Db.Exec("SELECT cstr(12) + 'h ' + format(5, '00')"))
        Assert.Equal(3.5, Db.Exec("SELECT 1 + 5 / 2"))
        Assert.Equal(DBNull.Value, Db.Exec("SELECT 'a' + NULL"))
        Assert.Equal("a1", Db.Exec("SELECT 'a' & NULL & 1"))
        Assert.Equal("x3", Db.Exec("SELECT 'x' & 1 + 2"))
        Assert.Equal(0, Db.Exec("SELECT iif(isnull(NULL), 0, 1)"))
    End Sub

End Class
