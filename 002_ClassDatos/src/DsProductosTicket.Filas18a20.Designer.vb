Option Strict Off
Option Explicit On

Partial Public Class DsProductosTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class productosticket17Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket17.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket17.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket17.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket17.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket17.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket17.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket17.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket17.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket17.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket17.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket17.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket17.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket18Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket18 As productosticket18DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket18 = CType(Me.Table,productosticket18DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket18.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket18.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket18.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket18' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket18.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket18.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket18.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket18.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket18.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket18.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket18.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket18.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket18.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket18.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket18.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket19Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket19 As productosticket19DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket19 = CType(Me.Table,productosticket19DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket19.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket19.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket19.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket19' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket19.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket19.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket19.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket19.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket19.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket19.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket19.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket19.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket19.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket19.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket19.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosticket20Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket20 As productosticket20DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket20 = CType(Me.Table,productosticket20DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket20.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket20' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket20.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket20.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket20' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket20.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket20.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket20' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket20.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket20.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket20' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket20.PtkCanColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
