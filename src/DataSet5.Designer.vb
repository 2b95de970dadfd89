Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class DataSet5
    Inherits Global.System.Data.DataSet
    
    Private tableAnvändare As AnvändareDataTable
    
    Public Sub New()
        MyBase.New
        MyBase.BeginInit
        Me.InitClass
        MyBase.EndInit
    End Sub
    
    Public ReadOnly Property Användare() As AnvändareDataTable
        Get
            Return Me.tableAnvändare
        End Get
    End Property
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet5"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/DataSet5.xsd"
        Me.EnforceConstraints = true
        Me.tableAnvändare = New AnvändareDataTable()
        MyBase.Tables.Add(Me.tableAnvändare)
        Me.Locale = New Global.System.Globalization.CultureInfo("sv-SE")
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class AnvändareDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Användare"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Anv", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Lösen", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
