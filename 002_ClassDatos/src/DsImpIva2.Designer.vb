Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the takings of each till by VAT rate: the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsImpIva2
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsImpIva2"
        MyBase.Tables.Add(New DataTable1DataTable())
    End Sub
    
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        End Get
    End Property
    
    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("DataTable1")
            Me.Columns.Add("CajNum", GetType(Integer))
            Me.Columns.Add("CajDat", GetType(Date))
            Me.Columns.Add("IvaPro", GetType(Integer))
            Me.Columns.Add("IMPORTE", GetType(Double))
        End Sub
    End Class
End Class
