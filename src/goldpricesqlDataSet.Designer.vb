'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Partial Public Class goldpricesqlDataSet
    Inherits Global.System.Data.DataSet

    Private tableGold_Price As Gold_PriceDataTable

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "goldpricesqlDataSet"
        Me.tableGold_Price = New Gold_PriceDataTable()
        MyBase.Tables.Add(Me.tableGold_Price)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Gold_Price() As Gold_PriceDataTable
        Get
            Return Me.tableGold_Price
        End Get
    End Property

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Gold_PriceDataTable
        Inherits Global.System.Data.DataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New("Gold Price")
            Me.Columns.Add("ID", GetType(Integer))
            Me.Columns.Add("Date", GetType(String))
            Me.Columns.Add("Value", GetType(Integer))
            Me.Columns.Add("Currency", GetType(String))
            Me.Columns.Add("Measure", GetType(String))
            Me.Columns.Add("Karat", GetType(Integer))
            Me.Columns.Add("Total", GetType(String))
            Me.Columns.Add("USD", GetType(Double))
        End Sub
    End Class
End Class
