' Stand-in for the DAO/Jet database engine, a Windows COM component that can't be had here.
' It holds only the members Bromsanp calls. A database file is a DataSet written as XML with its
' schema; the table MSysIndexes in it names each index and its key columns. Every Update and Delete
' writes the file at once, as Jet keeps each change.
Imports System.Collections.Generic
Imports System.Data
Imports System.IO
Imports System.Text.RegularExpressions

Namespace DAO

    Public Enum RecordsetTypeEnum
        dbOpenTable = 1
        dbOpenDynaset = 2
        dbOpenSnapshot = 4
    End Enum

    Public Class DBEngine
        ''' <summary>
        ''' Options, ReadOnly and Connect are ignored. DAO opens the file read-only when ReadOnly is
        ''' True, but this stub always opens it so that it can be written.
        ''' </summary>
        Public Function OpenDatabase(ByVal Name As String, Optional ByVal Options As Object = False, Optional ByVal [ReadOnly] As Object = False, Optional ByVal Connect As Object = "") As Database
            Return New Database(Name)
        End Function
    End Class

    Public Class Database
        Private ReadOnly strPath As String
        Friend Data As DataSet

        Friend Sub New(ByVal Path As String)
            strPath = Path
            Data = New DataSet()
            Using stream As New FileStream(Path, FileMode.Open, FileAccess.Read)
                Data.ReadXml(stream, XmlReadMode.ReadSchema)
            End Using
        End Sub

        ''' <summary>Opens a table by name, or the result of a SELECT statement.</summary>
        Public Function OpenRecordset(ByVal Name As String, Optional ByVal Type As RecordsetTypeEnum = RecordsetTypeEnum.dbOpenTable) As Recordset
            ' Type is ignored, so Index and Seek work on every recordset here, whereas DAO allows
            ' them only on table-type recordsets. Only SELECT * FROM one table, with WHERE and
            ' ORDER BY written in DataTable.Select syntax, is read as a query; any other text is
            ' taken as a table name.
            Dim sql As Match = Regex.Match(Name, "^\s*SELECT\s+\*\s+FROM\s+(\w+)(?:\s+WHERE\s+(.+?))?(?:\s+ORDER\s+BY\s+(.+?))?\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not sql.Success Then Return New Recordset(Me, FindTable(Name), FindTable(Name).Select())
            Dim table As DataTable = FindTable(sql.Groups(1).Value)
            Dim qualifier As New Regex("\b" & Regex.Escape(sql.Groups(1).Value) & "\.", RegexOptions.IgnoreCase)
            Return New Recordset(Me, table, table.Select(qualifier.Replace(sql.Groups(2).Value, ""), qualifier.Replace(sql.Groups(3).Value, "")))
        End Function

        Friend Function FindTable(ByVal Name As String) As DataTable
            For Each table As DataTable In Data.Tables
                If String.Equals(table.TableName, Name, StringComparison.OrdinalIgnoreCase) Then Return table
            Next
            Throw New ArgumentException("Table '" & Name & "' is not in the database.")
        End Function

        ''' <summary>The key columns of a named index of a table, from MSysIndexes.</summary>
        Friend Function IndexColumns(ByVal Table As DataTable, ByVal IndexName As String) As String()
            For Each row As DataRow In FindTable("MSysIndexes").Rows
                If String.Equals(CStr(row("table_name")), Table.TableName, StringComparison.OrdinalIgnoreCase) AndAlso String.Equals(CStr(row("index_name")), IndexName, StringComparison.OrdinalIgnoreCase) Then
                    Return CStr(row("key_columns")).Split(","c)
                End If
            Next
            Throw New ArgumentException("Index '" & IndexName & "' is not an index of " & Table.TableName & ".")
        End Function

        Friend Sub Save()
            Data.AcceptChanges()
            Using stream As New FileStream(strPath, FileMode.Create, FileAccess.Write)
                Data.WriteXml(stream, XmlWriteMode.WriteSchema)
            End Using
        End Sub

        ''' <summary>
        ''' This is empty: DAO's Close closes the database and its open recordsets, but here nothing
        ''' is closed and the recordsets stay usable.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly strName As String

        Friend Sub New(ByVal Owner As Recordset, ByVal Name As String)
            rs = Owner
            strName = Name
        End Sub

        Public Property Value As Object
            Get
                Return rs.RowForField()(strName)
            End Get
            Set(ByVal NewValue As Object)
                If NewValue Is Nothing Then NewValue = DBNull.Value
                rs.RowForField()(strName) = NewValue
            End Set
        End Property
    End Class

    Public Class Recordset
        Private ReadOnly db As Database
        Private ReadOnly table As DataTable
        Private rows As List(Of DataRow)
        Private keys As String() = New String() {}
        Private position As Integer
        Private editRow As DataRow
        Private adding As Boolean
        Private blnNoMatch As Boolean

        Friend Sub New(ByVal Owner As Database, ByVal Source As DataTable, ByVal Selected As DataRow())
            db = Owner
            table = Source
            rows = New List(Of DataRow)(Selected)
        End Sub

        Public ReadOnly Property Fields(ByVal Name As String) As Field
            Get
                Return New Field(Me, Name)
            End Get
        End Property

        Friend Function RowForField() As DataRow
            If editRow IsNot Nothing Then Return editRow
            If BOF OrElse EOF Then Throw New InvalidOperationException("No current record.")
            Return rows(position)
        End Function

        Public ReadOnly Property EOF As Boolean
            Get
                Return position >= rows.Count
            End Get
        End Property

        Public ReadOnly Property BOF As Boolean
            Get
                Return position < 0 OrElse rows.Count = 0
            End Get
        End Property

        Public ReadOnly Property NoMatch As Boolean
            Get
                Return blnNoMatch
            End Get
        End Property

        ''' <summary>Orders the recordset by the named index and moves to its first row.</summary>
        Public WriteOnly Property Index As String
            Set(ByVal Name As String)
                keys = db.IndexColumns(table, Name)
                rows.Sort(Function(a, b) CompareRows(a, b))
                position = 0
            End Set
        End Property

        Private Function CompareRows(ByVal a As DataRow, ByVal b As DataRow) As Integer
            For Each key As String In keys
                Dim result As Integer = CompareValues(a(key), b(key))
                If result <> 0 Then Return result
            Next
            Return 0
        End Function

        ''' <summary>Jet's order: Null first, numbers by value, text without regard to case.</summary>
        Private Shared Function CompareValues(ByVal a As Object, ByVal b As Object) As Integer
            If IsDBNull(a) OrElse IsDBNull(b) Then Return (Not IsDBNull(a)).CompareTo(Not IsDBNull(b))
            Dim x, y As Double
            If Not TypeOf a Is String AndAlso Double.TryParse(Convert.ToString(b, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, y) Then
                Return Convert.ToDouble(a).CompareTo(y)
            End If
            If Not TypeOf b Is String AndAlso Double.TryParse(Convert.ToString(a, Globalization.CultureInfo.InvariantCulture), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, x) Then
                Return x.CompareTo(Convert.ToDouble(b))
            End If
            Return String.Compare(CStr(a), CStr(b), StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Finds the first row, in index order, whose leading key columns equal the values.</summary>
        Public Sub Seek(ByVal Comparison As String, ByVal ParamArray Key() As Object)
            ' Comparison is ignored and only equal keys are found, unlike DAO, which also seeks
            ' with <, <=, >= and >.
            For i As Integer = 0 To rows.Count - 1
                Dim found As Boolean = True
                For k As Integer = 0 To Key.Length - 1
                    If CompareValues(rows(i)(keys(k)), If(Key(k), DBNull.Value)) <> 0 Then found = False : Exit For
                Next
                If found Then
                    position = i
                    blnNoMatch = False
                    Exit Sub
                End If
            Next
            blnNoMatch = True
        End Sub

        Public Sub MoveFirst()
            position = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("No current record.")
            position += 1
        End Sub

        Public Sub AddNew()
            editRow = table.NewRow()
            adding = True
        End Sub

        Public Sub Edit()
            Dim current As DataRow = RowForField()
            editRow = table.NewRow()
            editRow.ItemArray = current.ItemArray
            adding = False
        End Sub

        Public Sub Update()
            If adding Then
                table.Rows.Add(editRow)
                rows.Add(editRow)
            Else
                rows(position).ItemArray = editRow.ItemArray
            End If
            editRow = Nothing
            db.Save()
        End Sub

        ''' <summary>Removes the current row; MoveNext then goes to the row that followed it.</summary>
        Public Sub Delete()
            Dim row As DataRow = RowForField()
            rows.RemoveAt(position)
            row.Delete()
            position -= 1
            db.Save()
        End Sub

        ''' <summary>
        ''' This is empty, so the recordset stays usable after Close, unlike DAO, where using a
        ''' closed recordset raises an error.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

End Namespace
