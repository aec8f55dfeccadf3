Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the invoice series (seriesfactura): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsSeriesFactura
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsSeriesFactura"
        MyBase.Tables.Add(New seriesfacturaDataTable())
    End Sub
    
    Public ReadOnly Property seriesfactura() As seriesfacturaDataTable
        Get
            Return CType(MyBase.Tables("seriesfactura"),seriesfacturaDataTable)
        End Get
    End Property
    
    Partial Public Class seriesfacturaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("seriesfactura")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("CodSer", GetType(String))
            Me.Columns.Add("DesSer", GetType(String))
        End Sub
    End Class
End Class
