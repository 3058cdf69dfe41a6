' Test support: a fresh logbook database for each test, and the answers to the program's modal
' prompts (message boxes and file dialogs), given from a WinForms timer while the prompt runs.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Db
    ' Points |DataDirectory| at a new empty folder: the Jet stand-in lays the database out there.
    Public Function Fresh() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "carnet-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

    ' One flight as SaisieVol leaves it: every time column written (0 when unused) and the running
    ' totals up to this line. Day dual time jdc (h.mm) and one landing; tjdc and tatt are the
    ' running totals of that time and of the landings.
    Public Sub Flight(ByVal carnet As Integer, ByVal page As Integer, ByVal ligne As Integer, ByVal day As Date, ByVal jdc As Double, ByVal tjdc As Double, ByVal tatt As Integer)
        Exec("UPDATE Pagecdv SET D_ATE=?, MATRICULE='FGABC', T_YPE='DR400', CLASSE='A', FONCTION='CB', NATURE='Vol Local', TYPEATT='Normal', JDC=?, ATTERRO=1, TJ_DC=?, T_ATT=?, T_VOL=?, " &
             "EQJ=0, EQN=0, JSOLO=0, NDC=0, NSOLO=0, MJDC=0, MJCB=0, MJCP=0, MNDC=0, MNCB=0, MNCP=0, INSDC=0, INSSOLO=0, SIMU=0, ITT=0, IFR=0, COUT=0, " &
             "TEQJ=0, TEQN=0, TJ_SOLO=0, TN_DC=0, TN_SOLO=0, TMJ_DC=0, TMJ_CB=0, TMJ_CP=0, TMN_DC=0, TMN_CB=0, TMN_CP=0, TINSDC=0, TINSSOLO=0, TSIMU=0, TITT=0, TIFR=0, T_COUT=0 " &
             "WHERE NMRCARNET=? AND P_AGE=? AND LIGNE=?", day, jdc, tjdc, tatt, tatt, carnet, page, ligne)
    End Sub

    ' Runs one SQL statement on the logbook database through the program's own connection,
    ' values as ? parameters in order.
    Public Function Exec(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As Common.DbConnection = New Global.Carnet_Bleu.Carnet_de_volDataSetTableAdapters.TotalcdvTableAdapter().Connection
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                For Each v In values
                    Dim p = cmd.CreateParameter()
                    p.Value = v
                    cmd.Parameters.Add(p)
                Next
                Return If(sql.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase), cmd.ExecuteScalar(), cmd.ExecuteNonQuery())
            End Using
        End Using
    End Function
End Module

Public Class Prompts
    Implements IDisposable

    Private ReadOnly answers As New Queue(Of Object)
    Private WithEvents timer As New Timer With {.Interval = 50}
    ' The text of each message box answered, in order.
    Public ReadOnly Shown As New List(Of String)

    ' Each answer is a DialogResult for the next message box, or an Action(Of Form) for the next
    ' other modal form (a dialog of the program or a file dialog).
    Public Sub New(ByVal ParamArray queued() As Object)
        For Each a In queued
            answers.Enqueue(a)
        Next
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(answers.Count > 0 AndAlso TypeOf answers.Peek() Is DialogResult, CType(answers.Dequeue(), DialogResult), DialogResult.OK)
                Return
            ElseIf answers.Count > 0 AndAlso TypeOf answers.Peek() Is Action(Of Form) Then
                CType(answers.Dequeue(), Action(Of Form))(f)
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

' The program's forms as it uses them: their default instances (My.Forms), per thread.
Friend Module App
    Friend ReadOnly Property Forms As Global.Carnet_Bleu.My.MyProject.MyForms
        Get
            Return Global.Carnet_Bleu.My.MyProject.Forms
        End Get
    End Property

    ' Shows the main window (its default instance) on the database as it stands.
    Friend Function ShowCdv() As Global.Carnet_Bleu.cdv
        Dim f = Forms.cdv
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Opens the main window on a fresh database, as the program starts it.
    Friend Function OpenCdv() As Global.Carnet_Bleu.cdv
        Db.Fresh()
        Return ShowCdv()
    End Function
End Module
