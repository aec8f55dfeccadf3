Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the takings of each till between two dates (Service.GetCajas3): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsGetCajas
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsGetCajas"
        MyBase.Tables.Add(New cajasDataTable())
    End Sub
    
    Public ReadOnly Property cajas() As cajasDataTable
        Get
            Return CType(MyBase.Tables("cajas"),cajasDataTable)
        End Get
    End Property
    
    Partial Public Class cajasDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("cajas")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("CajNum", GetType(Integer))
            Me.Columns.Add("CajDat", GetType(Date))
            Me.Columns.Add("CajCer", GetType(Integer))
            Me.Columns.Add("Expr1", GetType(Decimal))
        End Sub
    End Class
End Class
