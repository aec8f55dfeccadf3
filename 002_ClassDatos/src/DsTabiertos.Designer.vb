Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the tickets left open on each till (ticketsabiertos): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class DsTabiertos
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "DsTabiertos"
        MyBase.Tables.Add(New ticketsabiertosDataTable())
    End Sub
    
    Public ReadOnly Property ticketsabiertos() As ticketsabiertosDataTable
        Get
            Return CType(MyBase.Tables("ticketsabiertos"),ticketsabiertosDataTable)
        End Get
    End Property
    
    Partial Public Class ticketsabiertosDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("ticketsabiertos")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("Ncaja", GetType(Integer))
            Me.Columns.Add("Nticket", GetType(Integer))
        End Sub
    End Class
End Class
