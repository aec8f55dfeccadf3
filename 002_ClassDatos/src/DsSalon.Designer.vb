Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the tables of the dining room (salon): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsSalon
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsSalon"
        MyBase.Tables.Add(New salonDataTable())
    End Sub
    
    Public ReadOnly Property salon() As salonDataTable
        Get
            Return CType(MyBase.Tables("salon"),salonDataTable)
        End Get
    End Property
    
    Partial Public Class salonDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("salon")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("CodMes", GetType(String))
            Me.Columns.Add("TckMes", GetType(Integer))
        End Sub
    End Class
End Class
