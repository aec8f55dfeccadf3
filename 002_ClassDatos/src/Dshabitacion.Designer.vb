Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the rooms (habitaciones): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Dshabitacion
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "Dshabitacion"
        MyBase.Tables.Add(New habitacionesDataTable())
    End Sub
    
    Public ReadOnly Property habitaciones() As habitacionesDataTable
        Get
            Return CType(MyBase.Tables("habitaciones"),habitacionesDataTable)
        End Get
    End Property
    
    Partial Public Class habitacionesDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("habitaciones")
            Me.Columns.Add("Id", GetType(Integer))
            Me.Columns.Add("CodMes", GetType(String))
            Me.Columns.Add("TckMes", GetType(Integer))
            Me.Columns.Add("hoja", GetType(Integer))
        End Sub
    End Class
End Class
