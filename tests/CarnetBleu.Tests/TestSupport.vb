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

    ' Opens the main window on a fresh database, as the program starts it.
    Friend Function OpenCdv() As Global.Carnet_Bleu.cdv
        Db.Fresh()
        Dim f = Forms.cdv
        f.Show()
        Application.DoEvents()
        Return f
    End Function
End Module
