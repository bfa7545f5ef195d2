' Stand-in for System.Data.OleDb.OleDbParameter: a command parameter, bound by position as the Jet provider does.
Imports System.Data.Common

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter
        Implements ICloneable

        Private _type As OleDbType = OleDbType.VarWChar
        Private _typeSet As Boolean
        Private _value As Object
        Private _name As String = ""
        Private _sourceColumn As String = ""

        Public Sub New()
            Direction = ParameterDirection.Input
            SourceVersion = DataRowVersion.Current
        End Sub

        Public Sub New(name As String, value As Object)
            Me.New()
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            Me.New()
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, srcColumn As String, srcVersion As DataRowVersion, value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType, size, sourceColumn)
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        Public Property OleDbType As OleDbType
            Get
                If Not _typeSet AndAlso _value IsNot Nothing Then Return JetTypes.InferType(_value)
                Return _type
            End Get
            Set(v As OleDbType)
                _type = v
                _typeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return JetTypes.ToDbType(OleDbType)
            End Get
            Set(v As DbType)
                OleDbType = JetTypes.FromDbType(v)
            End Set
        End Property

        ''' <summary>
        ''' Any value is accepted; System.Data.OleDb throws ArgumentOutOfRangeException for a value
        ''' outside ParameterDirection.
        ''' </summary>
        Public Overrides Property Direction As ParameterDirection
        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(v As String)
                _name = If(v, "")
            End Set
        End Property

        ''' <summary>
        ''' Reads back exactly what was set, 0 by default. The System.Data.OleDb parameter reports
        ''' the size of its value while Size is 0, such as 5 for the string "hello", and rejects
        ''' sizes below -1.
        ''' </summary>
        Public Overrides Property Size As Integer

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(v As String)
                _sourceColumn = If(v, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            _typeSet = False
            _type = OleDbType.VarWChar
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim p As New OleDbParameter With {
                .ParameterName = ParameterName, .Direction = Direction, .IsNullable = IsNullable, .Size = Size,
                .SourceColumn = SourceColumn, .SourceColumnNullMapping = SourceColumnNullMapping, .SourceVersion = SourceVersion,
                .Precision = Precision, .Scale = Scale, .Value = Value}
            If _typeSet Then p.OleDbType = _type
            Return p
        End Function

        Public Overrides Function ToString() As String
            Return ParameterName
        End Function

    End Class

End Namespace
