' Exports a range of logbook pages to a semicolon-separated text file, and sets the form's culture
' when it is built. ExporterCarnet reads the page rows through PagecdvTableAdapter and writes one
' HEADER line. For each page it then writes a REPORT line of carried-forward totals from
' TotalreportTableAdapter; from the second page on, a TOTAL line comes before it. Each logbook row
' becomes one LIGNE line, and a closing TOTAL line ends the file. The decimal and date text in the
' export depends on the thread culture the constructor sets, so the constructor must have run on
' the exporting thread first. VerifDotNetVersion is a separate registry check.
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32

Partial Public Class cdv
    Inherits System.Windows.Forms.Form

    Public finattente As Integer = 0
    Dim vcallback As Short = 0
    Dim vpremierefois As Boolean = True

    ''' <summary>
    ''' The export runs from carnet carnetD, page pageD, through carnet carnetF, page pageF. Each
    ''' pair becomes a key: the carnet padded to two digits, then "000", then the page padded to
    ''' three digits, so carnet 2 page 15 gives "02000015". The output name comes from
    ''' SaveFileDialog2.FileName, so that name must be set before the call.
    ''' </summary>
    Private Sub ExporterCarnet(ByVal carnetD As Integer, ByVal pageD As Integer, ByVal carnetF As Integer, ByVal pageF As Integer)
        Try
            ' Ends any cell edit in progress in the grid before the export reads the data.
            DataGridView15.EndEdit()
            Dim TableCarnet As New DataTable

            ' Only the start key goes to the query; the end of the range is enforced in the row
            ' loop below.
            TableCarnet = PagecdvTableAdapter.GetDataByCPDeb_CPFin(Format(carnetD, "00") & "000" & Format(pageD, "000"))

            Dim TabletotalCarnet As New DataTable

            Dim nbrcolonne As Integer = TableCarnet.Columns.Count

            Dim i As Integer
            Dim temp As String
            Dim temptot As String
            Dim texte As New System.Text.StringBuilder
            temp = String.Empty
            ' The header order must match the LIGNE lines field for field, 78 fields in all.
            ' Changing a column position here means changing the full detail line and the dateless
            ' skeleton below as well.
            temp = "HEADER" & ";"
            temp &= "D_ATE" & ";"
            For i = 0 To 8
                If i <> 4 And i <> 7 Then
                    temp &= TableCarnet.Columns(i).ColumnName & ";"
                End If
            Next
            temp &= TableCarnet.Columns(27).ColumnName & ";"
            temp &= TableCarnet.Columns(28).ColumnName & ";"
            temp &= TableCarnet.Columns(25).ColumnName & ";"
            temp &= TableCarnet.Columns(26).ColumnName & ";"
            temp &= TableCarnet.Columns(29).ColumnName & ";"
            temp &= TableCarnet.Columns(30).ColumnName & ";"
            temp &= TableCarnet.Columns(42).ColumnName & ";"
            temp &= "ATTERROAF" & ";"
            temp &= TableCarnet.Columns(0).ColumnName & ";"
            temp &= TableCarnet.Columns(1).ColumnName & ";"
            temp &= TableCarnet.Columns(4).ColumnName & ";"
            temp &= TableCarnet.Columns(7).ColumnName & ";"
            For i = 9 To 24
                temp &= TableCarnet.Columns(i).ColumnName & ";"
            Next
            For i = 31 To 72
                If i <> 42 Then
                    temp &= TableCarnet.Columns(i).ColumnName & ";"
                End If
            Next

            ' Drops the trailing separator so the header does not end with an empty field; the
            ' REPORT and TOTAL lines keep theirs.
            temp = temp.Remove(temp.LastIndexOf(";"), 1)
            texte.AppendLine(temp)

            ' rempreportdeb asks for a REPORT block at the next row. rempentete stays False until
            ' the first REPORT is written, so no TOTAL line comes before the first page.
            ' fileReader holds the key of the page whose REPORT was written last.
            Dim rempreportdeb As Boolean = True
            Dim rempentete As Boolean = False
            Dim fileReader As String = ""
            Dim nbrligne As Integer

            For nbrligne = 0 To TableCarnet.Rows.Count - 1

                ' The keys are zero-padded strings, so this text comparison orders them like
                ' numbers as long as carnet stays below 100 and page below 1000. The loop stops at
                ' the first row past the end page, so it relies on the rows arriving in ascending
                ' key order.
                If (Format(TableCarnet.Rows(nbrligne).Item("NMRCARNET"), "00") & "000" & Format(TableCarnet.Rows(nbrligne).Item("P_AGE"), "000")) > (Format(carnetF, "00") & "000" & Format(pageF, "000")) Then
                    Exit For
                End If

                ' This key formats the page with "" rather than "000", unlike the range check. It
                ' only has to match the key stored at the end of the REPORT block, so a change of
                ' carnet or page still starts a new block.
                If fileReader <> (Format(TableCarnet.Rows(nbrligne).Item("NMRCARNET"), "00") & "000" & Format(TableCarnet.Rows(nbrligne).Item("P_AGE"), "")) Then
                    rempreportdeb = True
                End If

                If rempreportdeb = True Then

                    temptot = ""
                    Dim TotalRepReader As New DataTable


                    ' Carried-forward totals come from an earlier page. Page 6 of carnet 1 uses
                    ' GetDataByRien(8, 1, 1), and page 6 of a later carnet reads page 156 of the
                    ' previous carnet. Any other page reads two pages back in the same carnet,
                    ' e.g. carnet 3 page 10 calls GetDataByPerf(8, 3). If no row comes back,
                    ' Rows(0) throws and the export ends in the message box.
                    If TableCarnet.Rows(nbrligne)("P_AGE") = 6 And TableCarnet.Rows(nbrligne)("NMRCARNET") = 1 Then
                        TotalRepReader = TotalreportTableAdapter.GetDataByRien(8, 1, 1)
                    ElseIf TableCarnet.Rows(nbrligne)("P_AGE") = 6 And TableCarnet.Rows(nbrligne)("NMRCARNET") > 1 Then
                        TotalRepReader = TotalreportTableAdapter.GetDataByPerf(156, TableCarnet.Rows(nbrligne).Item("NMRCARNET") - 1)
                    Else
                        TotalRepReader = TotalreportTableAdapter.GetDataByPerf(Decimal.Subtract(TableCarnet.Rows(nbrligne).Item("P_AGE"), 2), TableCarnet.Rows(nbrligne).Item("NMRCARNET"))
                    End If

                    ' From the second page on, the totals carried into the new page are first
                    ' written as a TOTAL line closing the previous page. The same values are then
                    ' written again as the REPORT line opening this one.
                    If rempentete = True Then

                        temptot = ""

                        Dim carnetDebEntete As Integer = TableCarnet.Rows(nbrligne).Item("NMRCARNET")
                        Dim pageDebEntete As Integer = Decimal.Subtract(TableCarnet.Rows(nbrligne).Item("P_AGE"), 2)

                        ' The label plus eight empty fields puts the first value in field 10,
                        ' under column 27 in the header. An empty field follows the first six
                        ' values. The last two values come from the repattjour and repattnuit
                        ' boxes, not from the table.
                        temptot = "TOTAL;;;;;;;;;"
                        temptot = temptot & TotalRepReader.Rows(0).Item("SEQJtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SEQNtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SJDCtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SJSOLOtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SNDCtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SNSOLOtxt")
                        temptot = temptot & ";"

                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJDCtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJCBtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJCPtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNDCtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNCBtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNCPtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SINSDCtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SINSSOLOtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SSIMUtxt")
                        temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SIFRtxt")
                        temptot = temptot & ";" & repattjour.Text
                        temptot = temptot & ";" & repattnuit.Text
                        temptot = temptot & ";"
                        texte.AppendLine(temptot)

                    End If

                    ' Marks a page as opened so later page changes emit a TOTAL line, and stores
                    ' the page key so the following rows of the same page skip this block.
                    rempentete = True
                    fileReader = Format(TableCarnet.Rows(nbrligne).Item("NMRCARNET"), "00") & "000" & Format(TableCarnet.Rows(nbrligne).Item("P_AGE"), "")
                    rempreportdeb = False

                    temptot = "REPORT;;;;;;;;;"
                    temptot = temptot & TotalRepReader.Rows(0).Item("SEQJtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SEQNtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SJDCtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SJSOLOtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SNDCtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SNSOLOtxt")
                    temptot = temptot & ";"

                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJDCtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJCBtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMJCPtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNDCtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNCBtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SMNCPtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SINSDCtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SINSSOLOtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SSIMUtxt")
                    temptot = temptot & ";" & TotalRepReader.Rows(0).Item("SIFRtxt")
                    temptot = temptot & ";" & repattjour.Text
                    temptot = temptot & ";" & repattnuit.Text
                    temptot = temptot & ";"
                    texte.AppendLine(temptot)

                End If

                Dim tempdetail As String
                tempdetail = String.Empty
                tempdetail = "LIGNE" & ";"

                ' Rows with a date in column 2 are written in full; rows without one get a mostly
                ' empty skeleton below.
                If TableCarnet.Rows(nbrligne).Item(2).Equals(DBNull.Value) = False Then

                    ' Column 2 is written twice: here as the D_ATE field, and again in its own
                    ' place in the loop below.
                    tempdetail = tempdetail & Format(TableCarnet.Rows(nbrligne).Item(2), "dd/MM/yyyy") & ";"

                    For i = 0 To 8
                        If i <> 4 And i <> 7 Then
                            ' Checking the type name picks out DateTime cells so they are written
                            ' with the dd/MM/yyyy pattern, without a time part. Other cells use
                            ' ToString, which turns DBNull into an empty field and uses the "."
                            ' decimal separator set in the constructor.
                            If TableCarnet.Rows(nbrligne)(i).GetType().ToString() = "System.DateTime" Then
                                tempdetail &= Format(TableCarnet.Rows(nbrligne)(i), "dd/MM/yyyy") & ";"
                            Else
                                tempdetail &= TableCarnet.Rows(nbrligne).Item(i).ToString & ";"
                            End If
                        End If
                    Next
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(27).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(28).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(25).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(26).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(29).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(30).ToString & ";"
                    ' Column 42 is written twice, once in its own field and once under the
                    ' header's ATTERROAF field.
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(42).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(42).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(0).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(1).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(4).ToString & ";"
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(7).ToString & ";"

                    For i = 9 To 24
                        If TableCarnet.Rows(nbrligne)(i).GetType().ToString() = "System.DateTime" Then
                            tempdetail &= Format(TableCarnet.Rows(nbrligne)(i), "dd/MM/yyyy") & ";"
                        Else
                            tempdetail &= TableCarnet.Rows(nbrligne).Item(i).ToString & ";"
                        End If
                    Next

                    For i = 31 To 72
                        If i <> 42 Then
                            If TableCarnet.Rows(nbrligne)(i).GetType().ToString() = "System.DateTime" Then
                                tempdetail &= Format(TableCarnet.Rows(nbrligne)(i), "dd/MM/yyyy") & ";"
                            ElseIf i = 44 Then
                                tempdetail &= Replace(TableCarnet.Rows(nbrligne)(i).ToString & ";", vbNewLine, vbTab)
                            Else
                                tempdetail &= TableCarnet.Rows(nbrligne).Item(i).ToString & ";"
                            End If
                        End If
                    Next

                    tempdetail = tempdetail.Remove(tempdetail.LastIndexOf(";"), 1)

                    texte.AppendLine(tempdetail)

                Else
                    ' Dateless rows keep the header's 78 fields but fill only a few. Columns 0 and
                    ' 1 go in fields 3 and 4 and again in fields 18 and 19, and column 70 goes in
                    ' field 76. Everything else is empty, ending with two empty fields and a
                    ' trailing separator.
                    tempdetail = tempdetail & ";" & TableCarnet.Rows(nbrligne).Item(0).ToString & ";" & TableCarnet.Rows(nbrligne).Item(1).ToString & ";"

                    For i = 1 To 13
                        tempdetail = tempdetail & ";"
                    Next
                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(0).ToString & ";" & TableCarnet.Rows(nbrligne).Item(1).ToString & ";"

                    For i = 1 To 56
                        tempdetail = tempdetail & ";"
                    Next

                    tempdetail = tempdetail & TableCarnet.Rows(nbrligne).Item(70).ToString & ";;;"
                    texte.AppendLine(tempdetail)

                End If

            Next

            Dim Tabletotal As New DataTable
            ' The final total is read at the highest line of the end page, whatever the last
            ' exported row was. Line 14 of a full or closed page holds the page's totals; a
            ' closed line has no date, so it is read as the carried-forward totals are.
            Dim max As Double = PagecdvTableAdapter.GetMaxLigne(carnetF, pageF, carnetF, pageF)
            ' Both adapters return the same total columns. The totalreport query is called with
            ' page then carnet, while the totalcdv query takes carnet, page and the line number.
            If max = 14 Then Tabletotal = TotalreportTableAdapter.GetDataByPerf(pageF, carnetF) Else Tabletotal = TotalcdvTableAdapter.GetDataByPerf(carnetF, pageF, max)

            Dim totalcarnet As String

            ' The closing TOTAL line uses the same layout as the TOTAL and REPORT lines inside the
            ' loop.
            totalcarnet = "TOTAL;;;;;;;;;"
            totalcarnet = totalcarnet & Tabletotal.Rows(0).Item("SEQJtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SEQNtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SJDCtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SJSOLOtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SNDCtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SNSOLOtxt")
            totalcarnet = totalcarnet & ";"

            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMJDCtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMJCBtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMJCPtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMNDCtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMNCBtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SMNCPtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SINSDCtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SINSSOLOtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SSIMUtxt")
            totalcarnet = totalcarnet & ";" & Tabletotal.Rows(0).Item("SIFRtxt")
            totalcarnet = totalcarnet & ";" & repattjour.Text
            totalcarnet = totalcarnet & ";" & repattnuit.Text
            totalcarnet = totalcarnet & ";"
            texte.AppendLine(totalcarnet)

            ' Nothing is written until every line is built, so a failure above produces no file.
            ' The path is the Edition folder under the application directory, unless the dialog's
            ' FileName is absolute, in which case Path.Combine returns that name as is.
            ' Encoding.Default is the system ANSI code page on the .NET Framework.
            File.WriteAllText(Path.Combine(My.Application.Info.DirectoryPath & "\Edition", SaveFileDialog2.FileName), texte.ToString, System.Text.Encoding.Default)

        Catch ex As Exception
            ' Any failure, such as a missing totals row or a path that cannot be written, is shown
            ' with its message and stack trace, and the export stops.
            MessageBox.Show(String.Format("{0}{1}{1}{2}", ex.Message, Environment.NewLine, ex.StackTrace))
        End Try

    End Sub

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Dim cultInfo As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InstalledUICulture
        ' InstalledUICulture is read-only, so a new CultureInfo built from its name gives a
        ' writable copy whose formats can be changed.
        Dim newCultInfo As New System.Globalization.CultureInfo(cultInfo.ToString)
        Thread.CurrentThread.CurrentCulture = newCultInfo
        ' These settings apply only to the thread that runs the constructor. The decimal separator
        ' of numbers written by ExporterCarnet depends on them.
        Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "."
        Thread.CurrentThread.CurrentCulture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"

    End Sub

    ''' <summary>
    ''' Returns True when the registry key for the given framework version exists under
    ''' HKEY_LOCAL_MACHINE, e.g. sVersion "4" checks the NDP\v4 key. A missing key gives False. The
    ''' key is opened read-only and closed at once, so no handle is kept.
    ''' </summary>
    Function VerifDotNetVersion(ByVal sVersion As String) As Boolean
        Dim subkey As RegistryKey
        Dim baseRegistryKey As RegistryKey = Registry.ClassesRoot

        subkey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP\v" & sVersion, False)

        If subkey Is Nothing Then
            Return False
        Else
            subkey.Close()
            Return True
        End If

    End Function

End Class
