' Stand-in for Microsoft Excel's automation object ("Excel.Application"), which can't be had off
' Windows. CreateObject("Excel.Application") makes this class; it has only what cdv calls:
' Visible, and Workbooks.Open, which writes the path of the workbook it is asked to open to the
' standard output.
<System.Runtime.InteropServices.ProgId("Excel.Application")> _
Public Class ExcelApplication
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New ExcelWorkbooks
End Class

Public Class ExcelWorkbooks
    Public Sub Open(ByVal fileName As String)
        Console.WriteLine(fileName)
    End Sub
End Class
