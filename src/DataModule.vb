' Declares the shared data-access vocabulary: which database engine is in use, what a form is
' doing, and the contracts a connection and its result set must meet. A caller runs SQL through
' IConnection.Execute and gets an IRecordSetBase back. It then moves that cursor with the Move
' methods until EOF, reading fields by position or name or writing rows out as delimited text.
Option Strict On
Option Explicit On

Imports System.Text

Public Enum DBType
    MSSQL = 1
    Access
    Postgres
    SQLite
    Oracle

    ''' <summary>
    ''' Zero is the default for an unset DBType variable, so an uninitialized value reads as Unknow
    ''' rather than MSSQL.
    ''' </summary>
    Unknow = 0
End Enum

Public Enum FormMode
    AddNew = 0
    Update = 1
    Delete = 2
    Browse = 3
    Print = 4
    Init = 5
End Enum

Public Interface IConnection
    ''' <summary>
    ''' piRecAffected is ByRef, so an implementation can hand back an affected-row count alongside
    ''' the record set.
    ''' </summary>
    Function Execute(Optional ByVal psSQL As String = "",
                     Optional ByRef piRecAffected As Integer = 0) As IRecordSetBase
End Interface

Public Interface IRecordSetBase
    ReadOnly Property Item(ByVal Index As Integer) As String
    ReadOnly Property Item(ByVal FieldName As String) As String
    ReadOnly Property EOF() As Boolean

    Function MoveNext() As Boolean
    Function MovePrevious() As Boolean
    Function MoveLast() As Boolean
    Function MoveFirst() As Boolean

    ReadOnly Property FieldCount() As Integer
    ReadOnly Property DataType(ByVal Index As Integer) As FitsDataType
    ReadOnly Property IndexOf(ByVal psFieldName As String) As Integer

    ReadOnly Property IsNull() As Boolean

    Function WriteToFile(ByVal psFileName As String,
                         Optional ByVal psTableName As String = "",
                         Optional ByVal pbAppend As Boolean = False,
                         Optional ByVal pbQuot As Boolean = True,
                         Optional ByVal psSeparator As String = ",") As Boolean

    ''' <summary>
    ''' Same export as the overload above, with the caller choosing the text encoding.
    ''' </summary>
    Function WriteToFile(ByVal psFileName As String, ByVal pEncoding As Encoding,
                         Optional ByVal psTableName As String = "",
                         Optional ByVal pbAppend As Boolean = False,
                         Optional ByVal pbQuot As Boolean = True,
                         Optional ByVal psSeparator As String = ",") As Boolean

    Function WriteToLine(Optional ByVal pbQuot As Boolean = True,
                         Optional ByVal psSeparator As String = ",") As String

    Function WriteToCSV(ByVal psFileName As String,
                        Optional ByVal psTableName As String = "",
                        Optional ByVal pbAppend As Boolean = False) As Boolean
End Interface

Public Enum FitsDataType
    Text = 0
    Numeric = 1
    DateTime = 2
    Unknown = 3
End Enum
