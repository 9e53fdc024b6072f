' Stand-in for COM ADODB: the Jet file named by Data Source= is opened as a SQLite database (Mono.Data.Sqlite).
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Enum CursorTypeEnum
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockReadOnly = 1
        adLockOptimistic = 3
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Friend Db As SqliteConnection

        Shared Sub New()
            For Each t In GetType(Connection).Assembly.GetTypes()
                If t.IsDefined(GetType(SqliteFunctionAttribute), False) Then SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Public ReadOnly Property State As Integer
            Get
                Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property

        Public Sub Open(ConnectionString As String)
            Dim m = Text.RegularExpressions.Regex.Match(ConnectionString, "Data Source=([^;]*)", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Dim path = m.Groups(1).Value.Trim().Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim c As New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
            c.Open()
            Db = c
        End Sub

        ''' <summary>
        ''' Real ADO's Connection.Execute returns a Recordset; this one returns nothing, so a
        ''' row-returning query run here gives the caller no rows.
        ''' </summary>
        Public Sub Execute(CommandText As String)
            Using cmd As New SqliteCommand(Jet.ToSqlite(CommandText), Db)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            Db.Close()
            Db = Nothing
        End Sub
    End Class

    Public Class Recordset
        Friend Names As New List(Of String)
        Friend Rows As New List(Of Object())
        Friend Pos As Integer
        Friend NewRow As Object()
        Private Cn As Connection, Table As String
        Private ReadOnly _fields As New Fields(Me)

        Public ReadOnly Property State As Integer = ObjectStateEnum.adStateClosed

        ''' <summary>
        ''' CursorType and LockType are ignored here: all rows are read into memory at Open, and
        ''' AddNew and Update work even under adLockReadOnly, which real ADO refuses.
        ''' </summary>
        Public Sub Open(Source As String, ActiveConnection As Connection, Optional CursorType As CursorTypeEnum = CursorTypeEnum.adOpenStatic, Optional LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
            Cn = ActiveConnection
            Table = Text.RegularExpressions.Regex.Match(Source, "^\s*SELECT\s.*?\sFROM\s+\[?(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline).Groups(1).Value
            Using cmd As New SqliteCommand(Jet.ToSqlite(Source), Cn.Db), r = cmd.ExecuteReader()
                For i = 0 To r.FieldCount - 1
                    Names.Add(r.GetName(i))
                Next
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    For i = 0 To r.FieldCount - 1
                        row(i) = Jet.FromDb(r.GetValue(i))
                    Next
                    Rows.Add(row)
                End While
            End Using
            Pos = 0
            _State = ObjectStateEnum.adStateOpen
        End Sub

        Public ReadOnly Property Fields As Fields
            Get
                Return _fields
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                Return _fields(Index)
            End Get
        End Property

        Public ReadOnly Property RecordCount As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property EOF As Boolean
            Get
                Return Pos >= Rows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            If Rows.Count = 0 Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Pos = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Pos += 1
        End Sub

        Public Sub AddNew()
            NewRow = Enumerable.Repeat(Of Object)(Nothing, Names.Count).ToArray()
        End Sub

        Public Sub Update()
            Dim cols As New List(Of String), ps As New List(Of String)
            Using cmd As New SqliteCommand("", Cn.Db)
                For i = 0 To Names.Count - 1
                    If NewRow(i) Is Nothing Then Continue For
                    cols.Add("[" & Names(i) & "]")
                    ps.Add("@p" & i)
                    cmd.Parameters.AddWithValue("@p" & i, Jet.ToDb(NewRow(i)))
                Next
                cmd.CommandText = "INSERT INTO [" & Table & "] (" & String.Join(",", cols) & ") VALUES (" & String.Join(",", ps) & ")"
                cmd.ExecuteNonQuery()
            End Using
            Rows.Add(NewRow.Select(Function(v) If(v, DBNull.Value)).ToArray())
            Pos = Rows.Count - 1
            NewRow = Nothing
        End Sub

        Public Sub Close()
            Rows.Clear()
            Names.Clear()
            _State = ObjectStateEnum.adStateClosed
        End Sub
    End Class

    Public Class Fields
        Private ReadOnly Rs As Recordset

        Friend Sub New(rs As Recordset)
            Me.Rs = rs
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rs.Names.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As Field
            Get
                If TypeOf Index Is String Then
                    Dim i = Rs.Names.FindIndex(Function(n) String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase))
                    If i < 0 Then Throw New IndexOutOfRangeException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
                    Return New Field(Rs, i)
                End If
                ' An ordinal is not range-checked here; a bad one fails only when Name or Value is
                ' read, whereas ADO raises the error at the lookup.
                Return New Field(Rs, CInt(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Implements IConvertible
        Private ReadOnly Rs As Recordset, I As Integer

        Friend Sub New(rs As Recordset, i As Integer)
            Me.Rs = rs
            Me.I = i
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return Rs.Names(I)
            End Get
        End Property

        Public Property Value As Object
            Get
                If Rs.NewRow IsNot Nothing Then Return If(Rs.NewRow(I), DBNull.Value)
                If Rs.EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
                Return Rs.Rows(Rs.Pos)(I)
            End Get
            Set(v As Object)
                ' Only a row begun with AddNew can be written here; ADO with adLockOptimistic also
                ' lets fields of the current record be changed and saved by Update.
                If Rs.NewRow Is Nothing Then Throw New InvalidOperationException("Only new records can be written.")
                Rs.NewRow(I) = If(v, DBNull.Value)
            End Set
        End Property

        ' The conversions let a late-bound rs!col stand for its value, as COM's default member does.
        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
        Public Shared Widening Operator CType(f As Field) As String
            Return f.ToString()
        End Operator
        Public Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
            Return Convert.GetTypeCode(Value)
        End Function
        Public Function ToBoolean(p As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
            Return Convert.ToBoolean(Value, p)
        End Function
        Public Function ToChar(p As IFormatProvider) As Char Implements IConvertible.ToChar
            Return Convert.ToChar(Value, p)
        End Function
        Public Function ToSByte(p As IFormatProvider) As SByte Implements IConvertible.ToSByte
            Return Convert.ToSByte(Value, p)
        End Function
        Public Function ToByte(p As IFormatProvider) As Byte Implements IConvertible.ToByte
            Return Convert.ToByte(Value, p)
        End Function
        Public Function ToInt16(p As IFormatProvider) As Short Implements IConvertible.ToInt16
            Return Convert.ToInt16(Value, p)
        End Function
        Public Function ToUInt16(p As IFormatProvider) As UShort Implements IConvertible.ToUInt16
            Return Convert.ToUInt16(Value, p)
        End Function
        Public Function ToInt32(p As IFormatProvider) As Integer Implements IConvertible.ToInt32
            Return Convert.ToInt32(Value, p)
        End Function
        Public Function ToUInt32(p As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
            Return Convert.ToUInt32(Value, p)
        End Function
        Public Function ToInt64(p As IFormatProvider) As Long Implements IConvertible.ToInt64
            Return Convert.ToInt64(Value, p)
        End Function
        Public Function ToUInt64(p As IFormatProvider) As ULong Implements IConvertible.ToUInt64
            Return Convert.ToUInt64(Value, p)
        End Function
        Public Function ToSingle(p As IFormatProvider) As Single Implements IConvertible.ToSingle
            Return Convert.ToSingle(Value, p)
        End Function
        Public Function ToDouble(p As IFormatProvider) As Double Implements IConvertible.ToDouble
            Return Convert.ToDouble(Value, p)
        End Function
        Public Function ToDecimal(p As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
            Return Convert.ToDecimal(Value, p)
        End Function
        Public Function ToDateTime(p As IFormatProvider) As Date Implements IConvertible.ToDateTime
            Return Convert.ToDateTime(Value, p)
        End Function
        Public Overloads Function ToString(p As IFormatProvider) As String Implements IConvertible.ToString
            Return Convert.ToString(Value, p)
        End Function
        Public Function ToType(t As Type, p As IFormatProvider) As Object Implements IConvertible.ToType
            Return Convert.ChangeType(Value, t, p)
        End Function
    End Class

End Namespace
