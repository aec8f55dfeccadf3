Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the VAT rates (iva): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsIVA
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsIVA"
        MyBase.Tables.Add(New ivaDataTable())
    End Sub
    
    Public ReadOnly Property iva() As ivaDataTable
        Get
            Return CType(MyBase.Tables("iva"),ivaDataTable)
        End Get
    End Property
    
    Partial Public Class ivaDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("iva")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("NomIva", GetType(String))
            Me.Columns.Add("Valor", GetType(Integer))
        End Sub
    End Class
End Class
