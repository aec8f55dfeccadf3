Partial Public Class DsProductosTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class productosticket11Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket11.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket11.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket11.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket11.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket11.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket11.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket11.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket11.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket12Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket12 As productosticket12DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket12 = CType(Me.Table,productosticket12DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket12.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket12.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket12.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket12' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket12.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket12.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket12.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket12.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket12.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket12.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket12.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket12.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket12.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket12.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket12.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class productosticket13Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket13 As productosticket13DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket13 = CType(Me.Table,productosticket13DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket13.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket13.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkIva() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket13.PtkIvaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkIva' de la tabla 'productosticket13' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket13.PtkIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkNumNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkNumNull()
            Me(Me.tableproductosticket13.PtkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCajNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkCajColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCajNull()
            Me(Me.tableproductosticket13.PtkCajColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkProNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkProColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkProNull()
            Me(Me.tableproductosticket13.PtkProColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkCanNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkCanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkCanNull()
            Me(Me.tableproductosticket13.PtkCanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkPreNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkPreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkPreNull()
            Me(Me.tableproductosticket13.PtkPreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDtoNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkDtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDtoNull()
            Me(Me.tableproductosticket13.PtkDtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.ImporteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImporteNull()
            Me(Me.tableproductosticket13.ImporteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkDesNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkDesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkDesNull()
            Me(Me.tableproductosticket13.PtkDesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPtkIvaNull() As Boolean
            Return Me.IsNull(Me.tableproductosticket13.PtkIvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPtkIvaNull()
            Me(Me.tableproductosticket13.PtkIvaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class productosticket14Row
        Inherits Global.System.Data.DataRow
        
        Private tableproductosticket14 As productosticket14DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableproductosticket14 = CType(Me.Table,productosticket14DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkNum' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCaj() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkCajColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCaj' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkCajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPro() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkProColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPro' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkProColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkCan() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkCanColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkCan' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkCanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkPre() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkPreColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkPre' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkPreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkDtoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDto' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkDtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Importe() As Double
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.ImporteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Importe' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.ImporteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PtkDes() As String
            Get
                Try 
                    Return CType(Me(Me.tableproductosticket14.PtkDesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PtkDes' de la tabla 'productosticket14' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableproductosticket14.PtkDesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableproductosticket14.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableproductosticket14.IdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
