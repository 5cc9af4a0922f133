' Stand-in for Jet OLE DB (see OleDbConnection.vb): an "Excel 8.0;HDR=NO" workbook read and written
' through NPOI (HSSF). A table is a sheet ([Name] or [Name$]); its columns are F1..Fn (column A is F1),
' all text. It runs the three statements the workbook export issues: SELECT * FROM [sheet],
' INSERT INTO [sheet] (Fi, ...) VALUES (?, ...), which appends a row after the last one, and
' UPDATE [sheet] SET Fi = ?, ... WHERE Fk = 'text'. Changes are written to the file on Close.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text.RegularExpressions
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetExcelBook

        Private Shared ReadOnly SelectRx As New Regex("^\s*SELECT\s+\*\s+FROM\s+\[(?<s>[^\]]+)\]\s*;?\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly InsertRx As New Regex("^\s*INSERT\s+INTO\s+\[(?<s>[^\]]+)\]\s*\((?<c>[^)]*)\)\s*VALUES\s*\((?<v>[^)]*)\)\s*;?\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly UpdateRx As New Regex("^\s*UPDATE\s+\[(?<s>[^\]]+)\]\s+SET\s+(?<c>.+?)\s+WHERE\s+(?<w>\w+)\s*=\s*'(?<k>[^']*)'\s*;?\s*$", RegexOptions.IgnoreCase)

        Private ReadOnly m_Path As String
        Private ReadOnly m_Book As HSSFWorkbook
        Private m_Changed As Boolean

        Friend Sub New(ByVal path As String)
            m_Path = path
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                m_Book = New HSSFWorkbook(fs)
            End Using
        End Sub

        Friend Sub Save()
            If Not m_Changed Then Return
            Using fs As New FileStream(m_Path, FileMode.Create, FileAccess.Write)
                m_Book.Write(fs)
            End Using
            m_Changed = False
        End Sub

        ''' <summary>Runs one statement; a SELECT puts the sheet in table. Returns the rows written.</summary>
        Friend Function Execute(ByVal sql As String, ByVal values() As Object, ByRef table As DataTable) As Integer
            Dim m As Match = SelectRx.Match(sql)
            If m.Success Then
                table = ReadSheet(GetSheet(m))
                Return -1
            End If

            m = InsertRx.Match(sql)
            If m.Success Then
                Dim sheet As ISheet = GetSheet(m)
                Dim row As IRow = sheet.CreateRow(If(sheet.PhysicalNumberOfRows = 0, 0, sheet.LastRowNum + 1))
                Dim columns() As String = m.Groups("c").Value.Split(","c)
                For i As Integer = 0 To columns.Length - 1
                    SetCell(row, columns(i), values(i))
                Next
                m_Changed = True
                Return 1
            End If

            m = UpdateRx.Match(sql)
            If m.Success Then
                Dim sheet As ISheet = GetSheet(m)
                Dim assignments() As String = m.Groups("c").Value.Split(","c)
                Dim key As Integer = ColumnIndex(m.Groups("w").Value)
                Dim count As Integer = 0
                For r As Integer = sheet.FirstRowNum To sheet.LastRowNum
                    Dim row As IRow = sheet.GetRow(r)
                    ' A row matches only when its key cell's text equals the quoted text exactly,
                    ' with case counted, whereas Jet compares text without regard to case.
                    If row Is Nothing OrElse Not String.Equals(TryCast(CellValue(row.GetCell(key)), String), m.Groups("k").Value) Then Continue For
                    For i As Integer = 0 To assignments.Length - 1
                        SetCell(row, assignments(i).Split("="c)(0), values(i))
                    Next
                    count += 1
                Next
                m_Changed = m_Changed OrElse count > 0
                Return count
            End If

            Throw New NotSupportedException("Statement not supported on a workbook: " & sql)
        End Function

        Private Function GetSheet(ByVal m As Match) As ISheet
            Dim name As String = m.Groups("s").Value.Trim("'"c).TrimEnd("$"c)
            Dim sheet As ISheet = m_Book.GetSheet(name)
            If sheet Is Nothing Then Throw New InvalidOperationException("The Microsoft Jet database engine could not find the object '" & name & "'.")
            Return sheet
        End Function

        ''' <summary>Every row from the first used one to the last, as text columns F1..Fn.</summary>
        Private Shared Function ReadSheet(ByVal sheet As ISheet) As DataTable
            Dim t As New DataTable()
            For r As Integer = sheet.FirstRowNum To sheet.LastRowNum
                Dim row As IRow = sheet.GetRow(r)
                While row IsNot Nothing AndAlso t.Columns.Count < row.LastCellNum
                    t.Columns.Add("F" & (t.Columns.Count + 1), GetType(String))
                End While
            Next
            If sheet.PhysicalNumberOfRows = 0 Then Return t
            For r As Integer = sheet.FirstRowNum To sheet.LastRowNum
                Dim row As IRow = sheet.GetRow(r)
                Dim dr As DataRow = t.NewRow()
                For c As Integer = 0 To t.Columns.Count - 1
                    dr(c) = If(row Is Nothing, Nothing, CellValue(row.GetCell(c)))
                Next
                t.Rows.Add(dr)
            Next
            Return t
        End Function

        Private Shared Function CellValue(ByVal cell As ICell) As Object
            If cell Is Nothing Then Return DBNull.Value
            Dim kind As CellType = If(cell.CellType = CellType.Formula, cell.CachedFormulaResultType, cell.CellType)
            Select Case kind
                Case CellType.String
                    Return cell.StringCellValue
                Case CellType.Numeric
                    If DateUtil.IsCellDateFormatted(cell) Then Return cell.DateCellValue.ToString()
                    Return cell.NumericCellValue.ToString()
                Case CellType.Boolean
                    Return cell.BooleanCellValue.ToString()
                Case Else
                    Return DBNull.Value
            End Select
        End Function

        Private Shared Sub SetCell(ByVal row As IRow, ByVal column As String, ByVal value As Object)
            Dim index As Integer = ColumnIndex(column)
            Dim cell As ICell = If(row.GetCell(index), row.CreateCell(index))
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                cell.SetBlank()
            Else
                cell.SetCellValue(Convert.ToString(value))
            End If
        End Sub

        Private Shared Function ColumnIndex(ByVal column As String) As Integer
            Return Integer.Parse(column.Trim().TrimStart("["c).TrimEnd("]"c).Substring(1)) - 1
        End Function

    End Class

End Namespace
