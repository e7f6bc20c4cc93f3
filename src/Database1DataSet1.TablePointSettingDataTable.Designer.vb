Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TablePointSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablePointSettingRow)
        
        Private columnAddr1_E_D As Global.System.Data.DataColumn
        
        Private columnAddr2_E_D As Global.System.Data.DataColumn
        
        Private columnAddr3_E_D As Global.System.Data.DataColumn
        
        Private columnAddr4_E_D As Global.System.Data.DataColumn
        
        Private columnAddr5_E_D As Global.System.Data.DataColumn
        
        Private columnAddr6_E_D As Global.System.Data.DataColumn
        
        Private columnAddr7_E_D As Global.System.Data.DataColumn
        
        Private columnAddr8_E_D As Global.System.Data.DataColumn
        
        Private columnAddr9_E_D As Global.System.Data.DataColumn
        
        Private columnAddr10_E_D As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr1 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr2 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr3 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr4 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr5 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr6 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr7 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr8 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr9 As Global.System.Data.DataColumn
        
        Private columnPointNO_Addr10 As Global.System.Data.DataColumn
        
        Private columnPointRows As Global.System.Data.DataColumn
        
        Private columnPointColumms As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TablePointSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr1_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr1_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr2_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr2_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr3_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr3_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr4_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr4_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr5_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr5_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr6_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr6_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr7_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr7_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr8_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr8_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr9_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr9_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Addr10_E_DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddr10_E_D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointNO_Addr10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointNO_Addr10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointRowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointRows
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PointColummsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPointColumms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TablePointSettingRow
            Get
                Return CType(Me.Rows(index),TablePointSettingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointSettingRowChanging As TablePointSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointSettingRowChanged As TablePointSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointSettingRowDeleting As TablePointSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TablePointSettingRowDeleted As TablePointSettingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTablePointSettingRow(ByVal row As TablePointSettingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTablePointSettingRow(ByVal Addr1_E_D As Boolean, ByVal Addr2_E_D As Boolean, ByVal Addr3_E_D As Boolean, ByVal Addr4_E_D As Boolean, ByVal Addr5_E_D As Boolean, ByVal Addr6_E_D As Boolean, ByVal Addr7_E_D As Boolean, ByVal Addr8_E_D As Boolean, ByVal Addr9_E_D As Boolean, ByVal Addr10_E_D As Boolean, ByVal PointNO_Addr1 As Integer, ByVal PointNO_Addr2 As Integer, ByVal PointNO_Addr3 As Integer, ByVal PointNO_Addr4 As Integer, ByVal PointNO_Addr5 As Integer, ByVal PointNO_Addr6 As Integer, ByVal PointNO_Addr7 As Integer, ByVal PointNO_Addr8 As Integer, ByVal PointNO_Addr9 As Integer, ByVal PointNO_Addr10 As Integer, ByVal PointRows As Integer, ByVal PointColumms As Integer) As TablePointSettingRow
            Dim rowTablePointSettingRow As TablePointSettingRow = CType(Me.NewRow,TablePointSettingRow)
            Dim columnValuesArray() As Object = New Object() {Addr1_E_D, Addr2_E_D, Addr3_E_D, Addr4_E_D, Addr5_E_D, Addr6_E_D, Addr7_E_D, Addr8_E_D, Addr9_E_D, Addr10_E_D, PointNO_Addr1, PointNO_Addr2, PointNO_Addr3, PointNO_Addr4, PointNO_Addr5, PointNO_Addr6, PointNO_Addr7, PointNO_Addr8, PointNO_Addr9, PointNO_Addr10, PointRows, PointColumms}
            rowTablePointSettingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTablePointSettingRow)
            Return rowTablePointSettingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablePointSettingDataTable = CType(MyBase.Clone,TablePointSettingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablePointSettingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAddr1_E_D = MyBase.Columns("Addr1_E_D")
            Me.columnAddr2_E_D = MyBase.Columns("Addr2_E_D")
            Me.columnAddr3_E_D = MyBase.Columns("Addr3_E_D")
            Me.columnAddr4_E_D = MyBase.Columns("Addr4_E_D")
            Me.columnAddr5_E_D = MyBase.Columns("Addr5_E_D")
            Me.columnAddr6_E_D = MyBase.Columns("Addr6_E_D")
            Me.columnAddr7_E_D = MyBase.Columns("Addr7_E_D")
            Me.columnAddr8_E_D = MyBase.Columns("Addr8_E_D")
            Me.columnAddr9_E_D = MyBase.Columns("Addr9_E_D")
            Me.columnAddr10_E_D = MyBase.Columns("Addr10_E_D")
            Me.columnPointNO_Addr1 = MyBase.Columns("PointNO_Addr1")
            Me.columnPointNO_Addr2 = MyBase.Columns("PointNO_Addr2")
            Me.columnPointNO_Addr3 = MyBase.Columns("PointNO_Addr3")
            Me.columnPointNO_Addr4 = MyBase.Columns("PointNO_Addr4")
            Me.columnPointNO_Addr5 = MyBase.Columns("PointNO_Addr5")
            Me.columnPointNO_Addr6 = MyBase.Columns("PointNO_Addr6")
            Me.columnPointNO_Addr7 = MyBase.Columns("PointNO_Addr7")
            Me.columnPointNO_Addr8 = MyBase.Columns("PointNO_Addr8")
            Me.columnPointNO_Addr9 = MyBase.Columns("PointNO_Addr9")
            Me.columnPointNO_Addr10 = MyBase.Columns("PointNO_Addr10")
            Me.columnPointRows = MyBase.Columns("PointRows")
            Me.columnPointColumms = MyBase.Columns("PointColumms")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAddr1_E_D = New Global.System.Data.DataColumn("Addr1_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr1_E_D)
            Me.columnAddr2_E_D = New Global.System.Data.DataColumn("Addr2_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr2_E_D)
            Me.columnAddr3_E_D = New Global.System.Data.DataColumn("Addr3_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr3_E_D)
            Me.columnAddr4_E_D = New Global.System.Data.DataColumn("Addr4_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr4_E_D)
            Me.columnAddr5_E_D = New Global.System.Data.DataColumn("Addr5_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr5_E_D)
            Me.columnAddr6_E_D = New Global.System.Data.DataColumn("Addr6_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr6_E_D)
            Me.columnAddr7_E_D = New Global.System.Data.DataColumn("Addr7_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr7_E_D)
            Me.columnAddr8_E_D = New Global.System.Data.DataColumn("Addr8_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr8_E_D)
            Me.columnAddr9_E_D = New Global.System.Data.DataColumn("Addr9_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr9_E_D)
            Me.columnAddr10_E_D = New Global.System.Data.DataColumn("Addr10_E_D", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddr10_E_D)
            Me.columnPointNO_Addr1 = New Global.System.Data.DataColumn("PointNO_Addr1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr1)
            Me.columnPointNO_Addr2 = New Global.System.Data.DataColumn("PointNO_Addr2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr2)
            Me.columnPointNO_Addr3 = New Global.System.Data.DataColumn("PointNO_Addr3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr3)
            Me.columnPointNO_Addr4 = New Global.System.Data.DataColumn("PointNO_Addr4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr4)
            Me.columnPointNO_Addr5 = New Global.System.Data.DataColumn("PointNO_Addr5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr5)
            Me.columnPointNO_Addr6 = New Global.System.Data.DataColumn("PointNO_Addr6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr6)
            Me.columnPointNO_Addr7 = New Global.System.Data.DataColumn("PointNO_Addr7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr7)
            Me.columnPointNO_Addr8 = New Global.System.Data.DataColumn("PointNO_Addr8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr8)
            Me.columnPointNO_Addr9 = New Global.System.Data.DataColumn("PointNO_Addr9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr9)
            Me.columnPointNO_Addr10 = New Global.System.Data.DataColumn("PointNO_Addr10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointNO_Addr10)
            Me.columnPointRows = New Global.System.Data.DataColumn("PointRows", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointRows)
            Me.columnPointColumms = New Global.System.Data.DataColumn("PointColumms", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointColumms)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTablePointSettingRow() As TablePointSettingRow
            Return CType(Me.NewRow,TablePointSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablePointSettingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablePointSettingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablePointSettingRowChanged(Me, New TablePointSettingRowChangeEvent(CType(e.Row,TablePointSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablePointSettingRowChanging(Me, New TablePointSettingRowChangeEvent(CType(e.Row,TablePointSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablePointSettingRowDeleted(Me, New TablePointSettingRowChangeEvent(CType(e.Row,TablePointSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablePointSettingRowDeleting(Me, New TablePointSettingRowChangeEvent(CType(e.Row,TablePointSettingRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTablePointSettingRow(ByVal row As TablePointSettingRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class TableRecDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TableRec"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TableAlarmRecRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
        
    End Class
    
End Class
