Option Strict Off
Option Explicit On

Partial Public Class BribeRaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableColors As ColorsDataTable
    
    Private tableCountDetail As CountDetailDataTable
    
    Private tableCountMaster As CountMasterDataTable
    
    Private tableInvAdjust As InvAdjustDataTable
    
    Private tableItems As ItemsDataTable
    
    Private tableOrderDetail As OrderDetailDataTable
    
    Private tableOrderMaster As OrderMasterDataTable
    
    Private tableShipmentDetail As ShipmentDetailDataTable
    
    Private tableShipmentMaster As ShipmentMasterDataTable
    
    Private tableAllOrders As AllOrdersDataTable
    
    Private tableFullInventory As FullInventoryDataTable
    
    Private tableItems_Query As Items_QueryDataTable
    
    Private tablePendingOrders As PendingOrdersDataTable
    
    Private tablePendingOrdersSum As PendingOrdersSumDataTable
    
    Private tablePickView As PickViewDataTable
    
    Private tablevInvAdjust As vInvAdjustDataTable
    
    Private tableUsageView As UsageViewDataTable
    
    Private tablev_AllOrders As v_AllOrdersDataTable
    
    Private relationCountMasterCountDetail As Global.System.Data.DataRelation
    
    Private relationItemsCountDetail As Global.System.Data.DataRelation
    
    Private relationItemsInvAdjust As Global.System.Data.DataRelation
    
    Private relationColorsItems As Global.System.Data.DataRelation
    
    Private relationItemsOrderDetail As Global.System.Data.DataRelation
    
    Private relationOrderMasterOrderDetail As Global.System.Data.DataRelation
    
    Private relationItemsShipmentDetail As Global.System.Data.DataRelation
    
    Private relationShipmentMasterShipmentDetail As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableColors = CType(MyBase.Tables("Colors"),ColorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColors) Is Nothing) Then
                Me.tableColors.InitVars
            End If
        End If
        Me.tableCountDetail = CType(MyBase.Tables("CountDetail"),CountDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountDetail) Is Nothing) Then
                Me.tableCountDetail.InitVars
            End If
        End If
        Me.tableCountMaster = CType(MyBase.Tables("CountMaster"),CountMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountMaster) Is Nothing) Then
                Me.tableCountMaster.InitVars
            End If
        End If
        Me.tableInvAdjust = CType(MyBase.Tables("InvAdjust"),InvAdjustDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvAdjust) Is Nothing) Then
                Me.tableInvAdjust.InitVars
            End If
        End If
        Me.tableItems = CType(MyBase.Tables("Items"),ItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItems) Is Nothing) Then
                Me.tableItems.InitVars
            End If
        End If
        Me.tableOrderDetail = CType(MyBase.Tables("OrderDetail"),OrderDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderDetail) Is Nothing) Then
                Me.tableOrderDetail.InitVars
            End If
        End If
        Me.tableOrderMaster = CType(MyBase.Tables("OrderMaster"),OrderMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrderMaster) Is Nothing) Then
                Me.tableOrderMaster.InitVars
            End If
        End If
        Me.tableShipmentDetail = CType(MyBase.Tables("ShipmentDetail"),ShipmentDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipmentDetail) Is Nothing) Then
                Me.tableShipmentDetail.InitVars
            End If
        End If
        Me.tableShipmentMaster = CType(MyBase.Tables("ShipmentMaster"),ShipmentMasterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipmentMaster) Is Nothing) Then
                Me.tableShipmentMaster.InitVars
            End If
        End If
        Me.tableAllOrders = CType(MyBase.Tables("AllOrders"),AllOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllOrders) Is Nothing) Then
                Me.tableAllOrders.InitVars
            End If
        End If
        Me.tableFullInventory = CType(MyBase.Tables("FullInventory"),FullInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFullInventory) Is Nothing) Then
                Me.tableFullInventory.InitVars
            End If
        End If
        Me.tableItems_Query = CType(MyBase.Tables("Items_Query"),Items_QueryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableItems_Query) Is Nothing) Then
                Me.tableItems_Query.InitVars
            End If
        End If
        Me.tablePendingOrders = CType(MyBase.Tables("PendingOrders"),PendingOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendingOrders) Is Nothing) Then
                Me.tablePendingOrders.InitVars
            End If
        End If
        Me.tablePendingOrdersSum = CType(MyBase.Tables("PendingOrdersSum"),PendingOrdersSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePendingOrdersSum) Is Nothing) Then
                Me.tablePendingOrdersSum.InitVars
            End If
        End If
        Me.tablePickView = CType(MyBase.Tables("PickView"),PickViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePickView) Is Nothing) Then
                Me.tablePickView.InitVars
            End If
        End If
        Me.tablevInvAdjust = CType(MyBase.Tables("vInvAdjust"),vInvAdjustDataTable)
        If (initTable = true) Then
            If (Not (Me.tablevInvAdjust) Is Nothing) Then
                Me.tablevInvAdjust.InitVars
            End If
        End If
        Me.tableUsageView = CType(MyBase.Tables("UsageView"),UsageViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsageView) Is Nothing) Then
                Me.tableUsageView.InitVars
            End If
        End If
        Me.tablev_AllOrders = CType(MyBase.Tables("v_AllOrders"),v_AllOrdersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablev_AllOrders) Is Nothing) Then
                Me.tablev_AllOrders.InitVars
            End If
        End If
        Me.relationCountMasterCountDetail = Me.Relations("CountMasterCountDetail")
        Me.relationItemsCountDetail = Me.Relations("ItemsCountDetail")
        Me.relationItemsInvAdjust = Me.Relations("ItemsInvAdjust")
        Me.relationColorsItems = Me.Relations("ColorsItems")
        Me.relationItemsOrderDetail = Me.Relations("ItemsOrderDetail")
        Me.relationOrderMasterOrderDetail = Me.Relations("OrderMasterOrderDetail")
        Me.relationItemsShipmentDetail = Me.Relations("ItemsShipmentDetail")
        Me.relationShipmentMasterShipmentDetail = Me.Relations("ShipmentMasterShipmentDetail")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BribeRaDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BribeRaDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableColors = New ColorsDataTable()
        MyBase.Tables.Add(Me.tableColors)
        Me.tableCountDetail = New CountDetailDataTable()
        MyBase.Tables.Add(Me.tableCountDetail)
        Me.tableCountMaster = New CountMasterDataTable()
        MyBase.Tables.Add(Me.tableCountMaster)
        Me.tableInvAdjust = New InvAdjustDataTable()
        MyBase.Tables.Add(Me.tableInvAdjust)
        Me.tableItems = New ItemsDataTable()
        MyBase.Tables.Add(Me.tableItems)
        Me.tableOrderDetail = New OrderDetailDataTable()
        MyBase.Tables.Add(Me.tableOrderDetail)
        Me.tableOrderMaster = New OrderMasterDataTable()
        MyBase.Tables.Add(Me.tableOrderMaster)
        Me.tableShipmentDetail = New ShipmentDetailDataTable()
        MyBase.Tables.Add(Me.tableShipmentDetail)
        Me.tableShipmentMaster = New ShipmentMasterDataTable()
        MyBase.Tables.Add(Me.tableShipmentMaster)
        Me.tableAllOrders = New AllOrdersDataTable()
        MyBase.Tables.Add(Me.tableAllOrders)
        Me.tableFullInventory = New FullInventoryDataTable()
        MyBase.Tables.Add(Me.tableFullInventory)
        Me.tableItems_Query = New Items_QueryDataTable()
        MyBase.Tables.Add(Me.tableItems_Query)
        Me.tablePendingOrders = New PendingOrdersDataTable()
        MyBase.Tables.Add(Me.tablePendingOrders)
        Me.tablePendingOrdersSum = New PendingOrdersSumDataTable()
        MyBase.Tables.Add(Me.tablePendingOrdersSum)
        Me.tablePickView = New PickViewDataTable()
        MyBase.Tables.Add(Me.tablePickView)
        Me.tablevInvAdjust = New vInvAdjustDataTable()
        MyBase.Tables.Add(Me.tablevInvAdjust)
        Me.tableUsageView = New UsageViewDataTable()
        MyBase.Tables.Add(Me.tableUsageView)
        Me.tablev_AllOrders = New v_AllOrdersDataTable()
        MyBase.Tables.Add(Me.tablev_AllOrders)
        Me.relationCountMasterCountDetail = New Global.System.Data.DataRelation("CountMasterCountDetail", New Global.System.Data.DataColumn() {Me.tableCountMaster.InvCntMasterIdColumn}, New Global.System.Data.DataColumn() {Me.tableCountDetail.InvCntMasterIdColumn}, false)
        Me.Relations.Add(Me.relationCountMasterCountDetail)
        Me.relationItemsCountDetail = New Global.System.Data.DataRelation("ItemsCountDetail", New Global.System.Data.DataColumn() {Me.tableItems.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCountDetail.PartIDColumn}, false)
        Me.Relations.Add(Me.relationItemsCountDetail)
        Me.relationItemsInvAdjust = New Global.System.Data.DataRelation("ItemsInvAdjust", New Global.System.Data.DataColumn() {Me.tableItems.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInvAdjust.PartIDColumn}, false)
        Me.Relations.Add(Me.relationItemsInvAdjust)
        Me.relationColorsItems = New Global.System.Data.DataRelation("ColorsItems", New Global.System.Data.DataColumn() {Me.tableColors.IDColumn}, New Global.System.Data.DataColumn() {Me.tableItems.ColorColumn}, false)
        Me.Relations.Add(Me.relationColorsItems)
        Me.relationItemsOrderDetail = New Global.System.Data.DataRelation("ItemsOrderDetail", New Global.System.Data.DataColumn() {Me.tableItems.IDColumn}, New Global.System.Data.DataColumn() {Me.tableOrderDetail.PartIDColumn}, false)
        Me.Relations.Add(Me.relationItemsOrderDetail)
        Me.relationOrderMasterOrderDetail = New Global.System.Data.DataRelation("OrderMasterOrderDetail", New Global.System.Data.DataColumn() {Me.tableOrderMaster.OrderNumberColumn}, New Global.System.Data.DataColumn() {Me.tableOrderDetail.OrderNumberColumn}, false)
        Me.Relations.Add(Me.relationOrderMasterOrderDetail)
        Me.relationItemsShipmentDetail = New Global.System.Data.DataRelation("ItemsShipmentDetail", New Global.System.Data.DataColumn() {Me.tableItems.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShipmentDetail.PartIDColumn}, false)
        Me.Relations.Add(Me.relationItemsShipmentDetail)
        Me.relationShipmentMasterShipmentDetail = New Global.System.Data.DataRelation("ShipmentMasterShipmentDetail", New Global.System.Data.DataColumn() {Me.tableShipmentMaster.ShipmentIDColumn}, New Global.System.Data.DataColumn() {Me.tableShipmentDetail.ShipmentMasterIDColumn}, false)
        Me.Relations.Add(Me.relationShipmentMasterShipmentDetail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeColors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCountDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCountMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeInvAdjust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeItems() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeOrderMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeShipmentDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeShipmentMaster() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeAllOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFullInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeItems_Query() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePendingOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePendingOrdersSum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePickView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializevInvAdjust() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeUsageView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializev_AllOrders() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BribeRaDataSet = New BribeRaDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ColorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ColorsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnInv_Color As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Colors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Inv_ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ColorsRow
            Get
                Return CType(Me.Rows(index),ColorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ColorsRowChanging As ColorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ColorsRowChanged As ColorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ColorsRowDeleting As ColorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ColorsRowDeleted As ColorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddColorsRow(ByVal row As ColorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddColorsRow(ByVal Color As String, ByVal Inv_Color As String) As ColorsRow
            Dim rowColorsRow As ColorsRow = CType(Me.NewRow,ColorsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Color, Inv_Color}
            rowColorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowColorsRow)
            Return rowColorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ColorsRow
            Return CType(Me.Rows.Find(New Object() {ID}),ColorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ColorsDataTable = CType(MyBase.Clone,ColorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ColorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnInv_Color = MyBase.Columns("Inv_Color")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnInv_Color = New Global.System.Data.DataColumn("Inv_Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Color)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnColor.MaxLength = 255
            Me.columnInv_Color.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewColorsRow() As ColorsRow
            Return CType(Me.NewRow,ColorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ColorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ColorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ColorsRowChangedEvent) Is Nothing) Then
                RaiseEvent ColorsRowChanged(Me, New ColorsRowChangeEvent(CType(e.Row,ColorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ColorsRowChangingEvent) Is Nothing) Then
                RaiseEvent ColorsRowChanging(Me, New ColorsRowChangeEvent(CType(e.Row,ColorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ColorsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ColorsRowDeleted(Me, New ColorsRowChangeEvent(CType(e.Row,ColorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ColorsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ColorsRowDeleting(Me, New ColorsRowChangeEvent(CType(e.Row,ColorsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveColorsRow(ByVal row As ColorsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CountDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of CountDetailRow)
        
        Private columnDetailID As Global.System.Data.DataColumn
        
        Private columnInvCntMasterId As Global.System.Data.DataColumn
        
        Private columnPartID As Global.System.Data.DataColumn
        
        Private columnNewQty As Global.System.Data.DataColumn
        
        Private columnOldQty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CountDetail"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DetailIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvCntMasterIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCntMasterId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NewQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OldQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOldQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDetailID = MyBase.Columns("DetailID")
            Me.columnInvCntMasterId = MyBase.Columns("InvCntMasterId")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnNewQty = MyBase.Columns("NewQty")
            Me.columnOldQty = MyBase.Columns("OldQty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDetailID = New Global.System.Data.DataColumn("DetailID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailID)
            Me.columnInvCntMasterId = New Global.System.Data.DataColumn("InvCntMasterId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvCntMasterId)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnNewQty = New Global.System.Data.DataColumn("NewQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewQty)
            Me.columnOldQty = New Global.System.Data.DataColumn("OldQty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOldQty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDetailID}, true))
            Me.columnDetailID.AutoIncrement = true
            Me.columnDetailID.AutoIncrementSeed = -1
            Me.columnDetailID.AutoIncrementStep = -1
            Me.columnDetailID.AllowDBNull = false
            Me.columnDetailID.Unique = true
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CountMasterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CountMaster"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvCntMasterIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCntMasterId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployee
            End Get
        End Property
        
    End Class
    
End Class
