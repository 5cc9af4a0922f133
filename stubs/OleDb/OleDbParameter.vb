' Stand-in for Jet OLE DB (see OleDbConnection.vb): parameters, bound by position to "?" placeholders.
Option Strict On
Option Explicit On

Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>The types the DataSet's columns and the workbook export use (values as in OLE DB).</summary>
    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Boolean] = 11
        [Variant] = 12
        WChar = 130
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private m_Name As String = ""
        Private m_SourceColumn As String = ""
        Private m_Value As Object
        Private m_Direction As ParameterDirection = ParameterDirection.Input
        Private m_SourceVersion As DataRowVersion = DataRowVersion.Current
        Private m_SourceColumnNullMapping As Boolean
        Private m_IsNullable As Boolean
        Private m_Size As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ' The type argument is dropped, whereas the real OleDbParameter keeps it as its
            ' OleDbType.
            m_Name = name
        End Sub

        ''' <summary>
        ''' Precision, scale and the type are dropped here, whereas the real parameter keeps all
        ''' three.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            m_Name = parameterName
            m_Size = size
            m_Direction = direction
            m_SourceColumn = sourceColumn
            m_SourceVersion = sourceVersion
            m_SourceColumnNullMapping = sourceColumnNullMapping
            m_Value = value
        End Sub

        Public Overrides Property DbType() As DbType
            Get
                ' This stub always reports DbType.Object and ignores any value set, whereas the
                ' real parameter maps DbType to and from its OleDbType.
                Return DbType.Object
            End Get
            Set(ByVal value As DbType)
            End Set
        End Property

        Public Overrides Sub ResetDbType()
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return m_Direction
            End Get
            Set(ByVal value As ParameterDirection)
                m_Direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return m_IsNullable
            End Get
            Set(ByVal value As Boolean)
                m_IsNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return m_Name
            End Get
            Set(ByVal value As String)
                m_Name = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return m_Size
            End Get
            Set(ByVal value As Integer)
                m_Size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return m_SourceColumn
            End Get
            Set(ByVal value As String)
                m_SourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return m_SourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                m_SourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return m_SourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                m_SourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return m_Value
            End Get
            Set(ByVal value As Object)
                m_Value = value
            End Set
        End Property

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_Items As New List(Of OleDbParameter)

        ''' <summary>
        ''' Nothing is checked for null or for a parameter already held by another collection,
        ''' whereas the real collection throws ArgumentNullException or ArgumentException for those.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            m_Items.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return m_Items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                m_Items(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            m_Items.Add(CType(value, OleDbParameter))
            Return m_Items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_Items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_Items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return m_Items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' An unknown name gives an index of -1, so List throws ArgumentOutOfRangeException
            ' here, whereas the real collection throws IndexOutOfRangeException.
            Return m_Items(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_Items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return m_Items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_Items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            m_Items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            m_Items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            m_Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            m_Items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            m_Items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(m_Items, ICollection).SyncRoot
            End Get
        End Property

    End Class

End Namespace
