' Stand-ins for the COM libraries ADODB (Connection) and ADOX (Catalog, Table, Column, Index),
' which are not to be had here. A Connection opens the database file through the OleDb stand-in;
' Catalog.Create makes the empty file, and Tables.Append creates the table with its columns, types,
' nullability and primary key through the catalog's active connection.
Imports System.Collections.Generic
Imports System.Data.OleDb

Namespace Global.ADODB

    Public Class Connection
        Public ConnectionString As String = ""
        Friend Db As OleDbConnection

        Public Sub Open(Optional ByVal ConnectionString As String = "")
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Db = New OleDbConnection With {.ConnectionString = Me.ConnectionString}
            Db.Open()
        End Sub

        Public Sub Close()
            Db.Close()
        End Sub
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

End Namespace

Namespace Global.ADOX

    Public Enum DataTypeEnum
        adInteger = 3
        adDate = 7
        adBoolean = 11
        adVarWChar = 202
    End Enum

    Public Enum ColumnAttributesEnum
        adColFixed = 1
        adColNullable = 2
    End Enum

    Public Class Catalog
        Public ActiveConnection As ADODB.Connection
        Public ReadOnly Tables As New Tables(Me)

        ''' <summary>
        ''' Makes the empty database file that the connection string names.
        ''' </summary>
        Public Sub Create(ByVal ConnectString As String)
            Dim con As New ADODB.Connection
            con.Open(ConnectString)
            con.Close()
        End Sub
    End Class

    Public Class Column
        Public Name As String
        Public Type As DataTypeEnum = DataTypeEnum.adVarWChar
        Public DefinedSize As Integer
        Public Attributes As ColumnAttributesEnum

        ''' <summary>
        ''' The column's definition in CREATE TABLE: its SQL type and whether it takes nulls.
        ''' </summary>
        Friend Function Definition() As String
            Dim sqlType As String
            Select Case Type
                Case DataTypeEnum.adInteger : sqlType = "INTEGER"
                Case DataTypeEnum.adDate : sqlType = "DATETIME"
                Case DataTypeEnum.adBoolean : sqlType = "BIT"
                Case Else : sqlType = "VARCHAR(" & If(DefinedSize > 0, DefinedSize, 255) & ")"
            End Select
            Return "[" & Name & "] " & sqlType & If((Attributes And ColumnAttributesEnum.adColNullable) <> 0, " NULL", " NOT NULL")
        End Function
    End Class

    Public Class Columns
        Inherits List(Of Column)

        ''' <summary>
        ''' Item is a Column, or the name of a new column of the given type.
        ''' </summary>
        Public Overloads Sub Append(ByVal Item As Object, Optional ByVal Type As DataTypeEnum = DataTypeEnum.adVarWChar, Optional ByVal DefinedSize As Integer = 0)
            If TypeOf Item Is Column Then
                Add(CType(Item, Column))
            Else
                Add(New Column With {.Name = CStr(Item), .Type = Type, .DefinedSize = DefinedSize})
            End If
        End Sub
    End Class

    Public Class Index
        Public Name As String
        Public PrimaryKey As Boolean
        Public ReadOnly Columns As New Columns
    End Class

    Public Class Indexes
        Inherits List(Of Index)

        Public Sub Append(ByVal Item As Index)
            Add(Item)
        End Sub
    End Class

    Public Class Table
        Public Name As String
        Public ReadOnly Columns As New Columns
        Public ReadOnly Indexes As New Indexes
    End Class

    Public Class Tables
        Inherits List(Of Table)

        Private _catalog As Catalog

        Friend Sub New(ByVal catalog As Catalog)
            _catalog = catalog
        End Sub

        ''' <summary>
        ''' Creates the table in the database of the catalog's active connection.
        ''' </summary>
        Public Sub Append(ByVal Item As Table)
            Dim defs As New List(Of String)
            For Each col As Column In Item.Columns
                defs.Add(col.Definition())
            Next
            For Each ix As Index In Item.Indexes
                If ix.PrimaryKey Then defs.Add("PRIMARY KEY (" & String.Join(", ", ix.Columns.ConvertAll(Function(c) "[" & c.Name & "]")) & ")")
            Next
            Dim cmd As New OleDbCommand("CREATE TABLE [" & Item.Name & "] (" & String.Join(", ", defs) & ")", _catalog.ActiveConnection.Db)
            cmd.ExecuteNonQuery()
            Add(Item)
        End Sub
    End Class

End Namespace
