Option Strict Off
Option Explicit On

Partial Public Class DsProductosTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class productosticket14Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket14.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket14.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket14.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket14.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket14.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket14.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket14.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket14.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket14.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket14.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket15Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket15 As productosticket15DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket15 = CType(Me.Table,productosticket15DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket15.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket15.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket15.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket15' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket15.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket15.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket15.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket15.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket15.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket15.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket15.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket15.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket15.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket15.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket15.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket16Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket16 As productosticket16DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket16 = CType(Me.Table,productosticket16DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket16.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket16.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket16.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket16' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket16.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket16.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket16.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket16.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket16.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket16.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket16.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket16.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket16.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket16.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket16.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosticket17Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket17 As productosticket17DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket17 = CType(Me.Table,productosticket17DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket17.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket17' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket17.PtkDtoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
