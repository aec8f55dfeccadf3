Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the notes and payments of a customer (obsclliente): the tables and columns its TableAdapters, Service and the screens use.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class Dsobscli
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.DataSetName = "Dsobscli"
        MyBase.Tables.Add(New obscllienteDataTable())
    End Sub
    
    Public ReadOnly Property obsclliente() As obscllienteDataTable
        Get
            Return CType(MyBase.Tables("obsclliente"),obscllienteDataTable)
        End Get
    End Property
    
    Partial Public Class obscllienteDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("obsclliente")
            Me.Columns.Add("id", GetType(Integer))
            Me.Columns.Add("cliente", GetType(Integer))
            Me.Columns.Add("observaciones", GetType(String))
            Me.Columns.Add("fecha", GetType(Date))
            Me.Columns.Add("importe", GetType(Decimal))
        End Sub
    End Class
End Class
