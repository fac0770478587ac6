'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CottagesDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CottagesDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableRooms As RoomsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rooms() As RoomsDataTable
        Get
            Return Me.tableRooms
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CottagesDataSet"
        Me.tableRooms = New RoomsDataTable()
        MyBase.Tables.Add(Me.tableRooms)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RoomsDataTable
        Inherits Global.System.Data.DataTable
        
        Private columnRoom As Global.System.Data.DataColumn
        
        Private columnBedCode As Global.System.Data.DataColumn
        
        Private columnJacuzzi As Global.System.Data.DataColumn
        
        Private columnPrivate_Access As Global.System.Data.DataColumn
        
        Private columnFireplace As Global.System.Data.DataColumn
        
        Private columnRoomAndBed As Global.System.Data.DataColumn
        
        Private columnCodeRoom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rooms"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRoom = New Global.System.Data.DataColumn("Room", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoom)
            Me.columnBedCode = New Global.System.Data.DataColumn("BedCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedCode)
            Me.columnJacuzzi = New Global.System.Data.DataColumn("Jacuzzi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJacuzzi)
            Me.columnPrivate_Access = New Global.System.Data.DataColumn("Private Access", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivate_Access)
            Me.columnFireplace = New Global.System.Data.DataColumn("Fireplace", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFireplace)
            Me.columnRoomAndBed = New Global.System.Data.DataColumn("RoomAndBed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoomAndBed)
            Me.columnCodeRoom = New Global.System.Data.DataColumn("CodeRoom", GetType(String), "BedCode + Room", Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeRoom)
        End Sub
    End Class
End Class
