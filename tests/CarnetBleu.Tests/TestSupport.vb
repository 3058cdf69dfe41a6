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
