Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the invoice states (estadosfactura): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DSEstadosFactura
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DSEstadosFactura"
        MyBase.Tables.Add(New estadosfacturaDataTable())
    End Sub
    
    Public ReadOnly Property estadosfactura() As estadosfacturaDataTable
        Get
            Return CType(MyBase.Tables("estadosfactura"),estadosfacturaDataTable)
        End Get
    End Property
    
    Partial Public Class estadosfacturaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("estadosfactura")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("CodEst", GetType(String))
            Me.Columns.Add("DesEst", GetType(String))
        End Sub
    End Class
End Class
