Option Strict Off
Option Explicit On

'''<summary>
'''The Catholic Encyclopedia in English, the work on tab 4 of dic: the catho table of its entries.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class cathenDataSet
    Inherits Global.System.Data.DataSet

    Private tablecatho As cathoDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "cathenDataSet"
        Me.tablecatho = New cathoDataTable()
        MyBase.Tables.Add(Me.tablecatho)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public ReadOnly Property catho() As cathoDataTable
        Get
            Return Me.tablecatho
        End Get
    End Property

    '''<summary>
    '''An entry a row: id, mot its title, text its body.
    '''</summary>
    <Global.System.Serializable()> _
    Partial Public Class cathoDataTable
        Inherits Global.System.Data.DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New("catho")
            Me.Columns.Add("id", GetType(Integer))
            Me.Columns.Add("mot", GetType(String))
            Me.Columns.Add("text", GetType(String))
        End Sub
    End Class
End Class
