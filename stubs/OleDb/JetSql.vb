' Part of the stand-in for System.Data.OleDb (Mono has no Jet engine): turns the Jet SQL of the
' TableAdapters into SQLite SQL, and gives SQLite the Jet functions that SQL calls.
' Rewriting: Jet's '+' and '&' become jet_add / jet_cat calls (with Jet's precedence: & below
' + and -, below * and /), '/' is made a floating-point division, Jet functions are renamed to
' their jet_* stand-ins, True/False become 1/0.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Private Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Private Shared ReadOnly Cache As New Global.System.Collections.Concurrent.ConcurrentDictionary(Of String, String)
        Private Shared ReadOnly Tokens As New Regex("\s+|'(?:[^']|'')*'|[\p{L}_]\w*(?:\.[\p{L}_]\w*)*|\d+(?:\.\d+)?|<=|>=|<>|.", RegexOptions.Singleline)
        Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "IS", "LIKE", "ON", "LEFT", "JOIN", "GROUP", "ORDER",
            "BY", "DESC", "DISTINCT", "SET", "VALUES", "INTO", "INSERT", "UPDATE", "DELETE"}
        Private Shared ReadOnly Renames As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"cstr", "jet_cstr"}, {"cint", "jet_cint"}, {"fix", "jet_fix"}, {"iif", "jet_iif"}, {"isnull", "jet_isnull"},
            {"format", "jet_format"}, {"mid", "jet_mid"}, {"instr", "jet_instr"}}

        Private Enum Kind
            Space
            Operand
            Op
            Delimiter
        End Enum

        Private Class Item
            Public Text As String
            Public Kind As Kind
            Public Name As Boolean
        End Class

        Public Shared Function Rewrite(ByVal sql As String) As String
            Return Cache.GetOrAdd(sql, Function(s)
                                           Dim list As New List(Of String)
                                           For Each m As Match In Tokens.Matches(s)
                                               list.Add(m.Value)
                                           Next
                                           Return Level(list, 0)
                                       End Function)
        End Function

        ' Rewrites tokens from pos up to the ')' closing this level (or the end); pos ends past it.
        Private Shared Function Level(ByVal list As List(Of String), ByRef pos As Integer) As String
            Dim items As New List(Of Item)
            While pos < list.Count
                Dim t As String = list(pos)
                pos += 1
                If t = ")" Then Exit While
                If t = "(" Then
                    Dim group As String = "(" & Level(list, pos) & ")"
                    Dim prev As Integer = items.FindLastIndex(Function(x) x.Kind <> Kind.Space)
                    If prev >= 0 AndAlso items(prev).Name AndAlso items(prev).Kind = Kind.Operand Then
                        Dim name As String = items(prev).Text
                        Dim call_ As String = If(Renames.ContainsKey(name), Renames(name), name) & String.Concat(items.Skip(prev + 1).Select(Function(x) x.Text)) & group
                        items.RemoveRange(prev, items.Count - prev)
                        items.Add(New Item With {.Text = call_, .Kind = Kind.Operand})
                    Else
                        items.Add(New Item With {.Text = group, .Kind = Kind.Operand})
                    End If
                    Continue While
                End If
                items.Add(Classify(t))
            End While
            ' Segments between delimiters are expressions whose + and & are rewritten.
            Dim result As New Text.StringBuilder()
            Dim segment As New List(Of Item)
            For Each it As Item In items.Concat({New Item With {.Text = "", .Kind = Kind.Delimiter}})
                If it.Kind = Kind.Delimiter Then
                    result.Append(Expression(segment)).Append(it.Text)
                    segment.Clear()
                Else
                    segment.Add(it)
                End If
            Next
            Return result.ToString()
        End Function

        Private Shared Function Classify(ByVal t As String) As Item
            Dim it As New Item With {.Text = t, .Kind = Kind.Operand}
            Dim c As Char = t(0)
            If Char.IsWhiteSpace(c) Then
                it.Kind = Kind.Space
            ElseIf t = "," OrElse t = "=" OrElse t = "<" OrElse t = ">" OrElse t = "<=" OrElse t = ">=" OrElse t = "<>" Then
                it.Kind = Kind.Delimiter
            ElseIf "+-*/&".Contains(t) Then
                it.Kind = Kind.Op
                If t = "/" Then it.Text = "* 1.0 /"
            ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                Select Case t.ToUpperInvariant()
                    Case "TRUE" : it.Text = "1"
                    Case "FALSE" : it.Text = "0"
                    Case Else
                        it.Name = True
                        If Keywords.Contains(t) Then it.Kind = Kind.Delimiter
                End Select
            End If
            Return it
        End Function

        ' One expression without delimiters: a & b & ... of (t + t - t ...) of terms (*, / and unary signs).
        Private Shared Function Expression(ByVal segment As List(Of Item)) As String
            Dim raw As String = String.Concat(segment.Select(Function(x) x.Text))
            If Not segment.Any(Function(x) x.Kind = Kind.Op AndAlso (x.Text = "+" OrElse x.Text = "&")) Then Return raw
            Dim cats As New List(Of List(Of KeyValuePair(Of String, String)))
            Dim adds As New List(Of KeyValuePair(Of String, String))
            Dim term As New Text.StringBuilder()
            Dim op As String = "+"
            Dim afterOperand As Boolean = False
            For Each it As Item In segment
                If it.Kind = Kind.Op AndAlso it.Text = "&" Then
                    adds.Add(New KeyValuePair(Of String, String)(op, term.ToString().Trim()))
                    cats.Add(adds)
                    adds = New List(Of KeyValuePair(Of String, String))
                    term.Clear() : op = "+" : afterOperand = False
                ElseIf it.Kind = Kind.Op AndAlso (it.Text = "+" OrElse it.Text = "-") AndAlso afterOperand Then
                    adds.Add(New KeyValuePair(Of String, String)(op, term.ToString().Trim()))
                    term.Clear() : op = it.Text : afterOperand = False
                Else
                    term.Append(it.Text)
                    If it.Kind <> Kind.Space Then afterOperand = (it.Kind = Kind.Operand)
                End If
            Next
            adds.Add(New KeyValuePair(Of String, String)(op, term.ToString().Trim()))
            cats.Add(adds)
            ' Flat calls (a chain a + b - c gives jet_add(a, b, -(c))): nested calls would overflow SQLite's parser stack.
            Dim sums As New List(Of String)
            For Each part In cats
                If part.Count = 1 Then
                    sums.Add(part(0).Value)
                ElseIf part.Any(Function(p) p.Key = "+") Then
                    sums.Add("jet_add(" & String.Join(", ", part.Select(Function(p, i) If(i = 0 OrElse p.Key = "+", p.Value, "-(" & p.Value & ")"))) & ")")
                Else
                    sums.Add(String.Join(" - ", part.Select(Function(p) p.Value)))
                End If
            Next
            Dim result As String = If(sums.Count = 1, sums(0), "jet_cat(" & String.Join(", ", sums) & ")")
            Return raw.Substring(0, raw.Length - raw.TrimStart().Length) & result & raw.Substring(raw.TrimEnd().Length)
        End Function

        ' --- Values as SQLite holds them ---

        Public Shared Function DateText(ByVal d As Date) As String
            Return d.ToString(DateFormat, Inv)
        End Function

        ' A text in the stored date form becomes a DateTime; any other value is given back.
        Public Shared Function TextToDate(ByVal s As String) As Object
            Dim d As Date
            If s.Length = DateFormat.Length AndAlso Date.TryParseExact(s, DateFormat, Inv, DateTimeStyles.None, d) Then Return d
            Return s
        End Function

        ' --- The Jet functions ---

        Public Shared Sub RegisterFunctions()
            For Each t As Type In {GetType(JetAdd), GetType(JetCat), GetType(JetCStr), GetType(JetCInt), GetType(JetFix), GetType(JetIif),
                                   GetType(JetIsNull), GetType(JetFormat), GetType(JetMid), GetType(JetInstr)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Private Shared Function IsNull(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        ' A number, or a text that reads as one, as Long or Double; other texts as they are.
        Private Shared Function Num(ByVal v As Object) As Object
            Dim d As Double
            If TypeOf v Is String AndAlso Double.TryParse(CStr(v), NumberStyles.Float, Inv, d) Then Return d
            If TypeOf v Is Integer Then Return CLng(v)
            Return v
        End Function

        ' Jet's CStr: 12.5 gives "12.5", 12.0 gives "12".
        Private Shared Function Str(ByVal v As Object) As String
            If IsNull(v) Then Return ""
            If TypeOf v Is Double Then Return CDbl(v).ToString("G15", Inv)
            Return Convert.ToString(v, Inv)
        End Function

        Private Shared Function Truth(ByVal v As Object) As Boolean
            Return Not IsNull(v) AndAlso CDbl(v) <> 0
        End Function

        ' Jet's +: texts are joined, numbers (or texts that read as numbers) added.
        Private Shared Function Add(ByVal a As Object, ByVal b As Object) As Object
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
            Dim x As Object = Num(a), y As Object = Num(b)
            If TypeOf x Is String OrElse TypeOf y Is String Then Return Str(a) & Str(b)
            If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return CLng(x) + CLng(y)
            Return CDbl(x) + CDbl(y)
        End Function

        Friend Shared Function Invoke(ByVal name As String, ByVal a() As Object) As Object
            Select Case name
                Case "JetIif" : Return If(Truth(a(0)), a(1), a(2))
                Case "JetIsNull" : Return If(IsNull(a(0)), 1L, 0L)
                Case "JetCat" : Return If(a.All(AddressOf IsNull), DBNull.Value, CObj(String.Concat(a.Select(AddressOf Str))))
            End Select
            If a.Any(AddressOf IsNull) Then Return DBNull.Value
            Select Case name
                Case "JetAdd" : Return a.Skip(1).Aggregate(a(0), AddressOf Add)
                Case "JetCStr" : Return Str(a(0))
                Case "JetCInt" : Return CLng(Math.Round(CDbl(Num(a(0))), MidpointRounding.ToEven))
                Case "JetFix" : Return If(TypeOf a(0) Is Long, a(0), Math.Truncate(CDbl(Num(a(0)))))
                Case "JetFormat" : Return CDbl(Num(a(0))).ToString(CStr(a(1)), Inv)
                Case "JetMid"
                    If a.Length < 3 Then Return Microsoft.VisualBasic.Strings.Mid(Str(a(0)), CInt(a(1)))
                    Return Microsoft.VisualBasic.Strings.Mid(Str(a(0)), CInt(a(1)), CInt(a(2)))
                Case "JetInstr" : Return CLng(Microsoft.VisualBasic.Strings.InStr(Str(a(0)), Str(a(1)), CompareMethod.Text))
            End Select
            Throw New NotSupportedException(name)
        End Function

    End Class

    ' One SQLite scalar function per Jet function; the class name says which (JetSql.Invoke).
    Public MustInherit Class JetFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return JetSql.Invoke(Me.GetType().Name, args)
        End Function
    End Class

    <SqliteFunction(Name:="jet_add", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class JetAdd : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_cat", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class JetCat : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_cstr", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class JetCStr : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_cint", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class JetCInt : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_fix", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class JetFix : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_iif", Arguments:=3, FuncType:=FunctionType.Scalar)> Friend Class JetIif : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_isnull", Arguments:=1, FuncType:=FunctionType.Scalar)> Friend Class JetIsNull : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_format", Arguments:=2, FuncType:=FunctionType.Scalar)> Friend Class JetFormat : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_mid", Arguments:=-1, FuncType:=FunctionType.Scalar)> Friend Class JetMid : Inherits JetFunction : End Class
    <SqliteFunction(Name:="jet_instr", Arguments:=2, FuncType:=FunctionType.Scalar)> Friend Class JetInstr : Inherits JetFunction : End Class

End Namespace
