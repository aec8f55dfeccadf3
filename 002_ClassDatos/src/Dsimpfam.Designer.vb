Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the sales of each day by family and VAT rate (Service.GetImpFamilias): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Dsimpfam
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "Dsimpfam"
        MyBase.Tables.Add(New ticketsDataTable())
    End Sub
    
    Public ReadOnly Property tickets() As ticketsDataTable
        Get
            Return CType(MyBase.Tables("tickets"),ticketsDataTable)
        End Get
    End Property
    
    Partial Public Class ticketsDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("tickets")
            Me.Columns.Add("Fecha", GetType(Date))
            Me.Columns.Add("FamPro", GetType(String))
            Me.Columns.Add("DesFam", GetType(String))
            Me.Columns.Add("PtkIva", GetType(Double))
            Me.Columns.Add("base", GetType(Double))
            Me.Columns.Add("iva", GetType(Double))
            Me.Columns.Add("Importe", GetType(Double))
        End Sub
    End Class
End Class
