Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the VAT split of an invoice (Service.GetTotFactura): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsTotIva
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsTotIva"
        MyBase.Tables.Add(New productosfacturaDataTable())
    End Sub
    
    Public ReadOnly Property productosfactura() As productosfacturaDataTable
        Get
            Return CType(MyBase.Tables("productosfactura"),productosfacturaDataTable)
        End Get
    End Property
    
    Partial Public Class productosfacturaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("productosfactura")
            Me.Columns.Add("PFaIva", GetType(Double))
            Me.Columns.Add("Importe", GetType(Double))
            Me.Columns.Add("base", GetType(Double))
            Me.Columns.Add("iva", GetType(Double))
        End Sub
    End Class
End Class
