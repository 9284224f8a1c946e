' Stand-in for the ADO (ADODB) COM library, which can't be had here.
' Only the members the programs call, handing the work on to System.Data.Odbc:
' the DSNs are served by unixODBC (see db/odbc.ini). Rows are read client-side,
' so RecordCount is the real count; ODBC errors reach the callers as exceptions.

Public Enum CursorLocationEnum
    adUseServer = 2
    adUseClient = 3
End Enum

Public Enum CursorTypeEnum
    adOpenForwardOnly = 0
    adOpenKeyset = 1
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockReadOnly = 1
    adLockPessimistic = 2
    adLockOptimistic = 3
End Enum

Public Enum ObjectStateEnum
    adStateClosed = 0
    adStateOpen = 1
End Enum

Public Enum DataTypeEnum
    adVarChar = 200
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Class Connection
    Friend OdbcCn As OdbcConnection
    Friend Trans As OdbcTransaction
    ''' <summary>
    ''' Kept but not read in this stub: every recordset is filled client-side whatever is set here,
    ''' while in ADO adUseClient and adUseServer choose where the cursor lives.
    ''' </summary>
    Public Property CursorLocation As CursorLocationEnum = CursorLocationEnum.adUseServer

    Public Sub Open(ByVal ConnectionString As String)
        OdbcCn = New OdbcConnection(ConnectionString)
        OdbcCn.Open()
    End Sub

    Public Sub Close()
        OdbcCn.Close()
        Trans = Nothing
    End Sub

    Public ReadOnly Property State As Integer
        Get
            If OdbcCn IsNot Nothing AndAlso OdbcCn.State = ConnectionState.Open Then Return ObjectStateEnum.adStateOpen
            Return ObjectStateEnum.adStateClosed
        End Get
    End Property

    ' For a file database, the file's path without its extension (the SQLite driver
    ' gives the path as the data source and no database name).
    Public ReadOnly Property DefaultDatabase As String
        Get
            Dim strName As String = If(OdbcCn.Database <> "", OdbcCn.Database, OdbcCn.DataSource)
            If IO.Path.HasExtension(strName) Then strName = IO.Path.Combine(IO.Path.GetDirectoryName(strName), IO.Path.GetFileNameWithoutExtension(strName))
            Return strName
        End Get
    End Property

    Public Sub BeginTrans()
        Trans = OdbcCn.BeginTransaction()
    End Sub

    Public Sub CommitTrans()
        If Trans Is Nothing Then Throw New InvalidOperationException("No transaction is active.")
        Trans.Commit()
        Trans = Nothing
    End Sub

    Public Sub RollbackTrans()
        If Trans Is Nothing Then Throw New InvalidOperationException("No transaction is active.")
        Trans.Rollback()
        Trans = Nothing
    End Sub

    Public Function Execute(ByVal CommandText As String) As Recordset
        Dim rs As New Recordset
        rs.Open(CommandText, Me)
        Return rs
    End Function
End Class

Public Class Parameter
    Public Property Name As String
    Public Property Type As DataTypeEnum
    Public Property Direction As ParameterDirectionEnum
    Public Property Size As Integer
    Public Property Value As Object
End Class

Public Class Parameters
    Inherits List(Of Parameter)

    Public Sub Append(ByVal Item As Parameter)
        Add(Item)
    End Sub
End Class

Public Class Command
    Public Property ActiveConnection As Connection
    Public Property CommandText As String
    Public ReadOnly Property Parameters As New Parameters

    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum,
                                    ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter With {.Name = Name, .Type = Type, .Direction = Direction, .Size = Size, .Value = Value}
    End Function
End Class

Public Class Field
    Private ReadOnly m_rs As Recordset
    Private ReadOnly m_intIndex As Integer
    Public ReadOnly Property Name As String

    Friend Sub New(ByVal rs As Recordset, ByVal intIndex As Integer, ByVal strName As String)
        m_rs = rs : m_intIndex = intIndex : Name = strName
    End Sub

    Public ReadOnly Property Value As Object
        Get
            If m_rs.EOF Then Throw New InvalidOperationException("Either BOF or EOF is True, or the current record has been deleted.")
            Return m_rs.Rows(m_rs.Position)(m_intIndex)
        End Get
    End Property
End Class

Public Class Fields
    Private ReadOnly m_lstFields As New List(Of Field)

    Friend Sub Add(ByVal fld As Field)
        m_lstFields.Add(fld)
    End Sub

    Public ReadOnly Property Count As Integer
        Get
            Return m_lstFields.Count
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal Index As Object) As Field
        Get
            If TypeOf Index Is String Then
                Dim fld As Field = m_lstFields.Find(Function(f) String.Equals(f.Name, Index, StringComparison.OrdinalIgnoreCase))
                If fld Is Nothing Then Throw New IndexOutOfRangeException("Item cannot be found in the collection: " & Index)
                Return fld
            End If
            Return m_lstFields(CInt(Index))
        End Get
    End Property
End Class

Public Class Recordset
    Friend Rows As New List(Of Object())
    Friend Position As Integer
    Private m_blnOpen As Boolean
    Public ReadOnly Property Fields As New Fields

    ' Source is SQL text or a Command (its parameters bound in order to the ? marks).
    Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing,
                    Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly,
                    Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
        ' CursorType and LockType are ignored in this stub: the rows are copied once, can only be
        ' stepped through with MoveNext and cannot be changed, whereas ADO uses them to pick the
        ' cursor's movement and locking.
        Dim cn As Connection = ActiveConnection
        Dim odbcCmd As New OdbcCommand
        If TypeOf Source Is Command Then
            Dim cmd As Command = Source
            If cn Is Nothing Then cn = cmd.ActiveConnection
            odbcCmd.CommandText = cmd.CommandText
            For Each prm As Parameter In cmd.Parameters
                ' Only each parameter's value is bound, Nothing as DBNull; Type, Direction and
                ' Size are dropped in this stub, whereas ADO uses them to define the parameter.
                odbcCmd.Parameters.AddWithValue(prm.Name, If(prm.Value, DBNull.Value))
            Next
        Else
            odbcCmd.CommandText = Source
        End If
        odbcCmd.Connection = cn.OdbcCn
        odbcCmd.Transaction = cn.Trans
        Using rdr As OdbcDataReader = odbcCmd.ExecuteReader()
            For i As Integer = 0 To rdr.FieldCount - 1
                Fields.Add(New Field(Me, i, rdr.GetName(i)))
            Next
            While rdr.FieldCount > 0 AndAlso rdr.Read()
                Dim aryValues(rdr.FieldCount - 1) As Object
                rdr.GetValues(aryValues)
                Rows.Add(aryValues)
            End While
        End Using
        Position = 0
        m_blnOpen = True
    End Sub

    Public ReadOnly Property State As Integer
        Get
            Return If(m_blnOpen, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
        End Get
    End Property

    Public ReadOnly Property RecordCount As Integer
        Get
            Return Rows.Count
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return Position >= Rows.Count
        End Get
    End Property

    Public Sub MoveNext()
        If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True.")
        Position += 1
    End Sub

    ''' <summary>
    ''' Closing a recordset that is not open raises no error in this stub, unlike ADO, which raises
    ''' one.
    ''' </summary>
    Public Sub Close()
        Rows.Clear()
        m_blnOpen = False
    End Sub
End Class
