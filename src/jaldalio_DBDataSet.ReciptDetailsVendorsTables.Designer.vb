Option Strict Off
Option Explicit On

Partial Public Class jaldalio_DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_ReciptDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_ReciptDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_ReciptDetailsRow(ByVal Barcode As String, ByVal ItemCount As Double, ByVal ItemBuyPrice As Double, ByVal ItemSellPrice As Double, ByVal fk_receipt As Integer, ByVal fk_Item As Integer) As tbl_ReciptDetailsRow
            
            Dim rowtbl_ReciptDetailsRow As tbl_ReciptDetailsRow = CType(Me.NewRow,tbl_ReciptDetailsRow)
            
            Dim columnValuesArray() As Object = New Object() {Nothing, Barcode, ItemCount, ItemBuyPrice, ItemSellPrice, Nothing, fk_receipt, fk_Item}
            
            rowtbl_ReciptDetailsRow.ItemArray = columnValuesArray
            
            Me.Rows.Add(rowtbl_ReciptDetailsRow)
            
            Return rowtbl_ReciptDetailsRow
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByReciptID(ByVal ReciptID As Integer) As tbl_ReciptDetailsRow
            
            Return CType(Me.Rows.Find(New Object() {ReciptID}),tbl_ReciptDetailsRow)
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            
            Dim cln As tbl_ReciptDetailsDataTable = CType(MyBase.Clone,tbl_ReciptDetailsDataTable)
            
            cln.InitVars
            
            Return cln
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            
            Return New tbl_ReciptDetailsDataTable()
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            
            Me.columnReciptID = MyBase.Columns("ReciptID")
            
            Me.columnBarcode = MyBase.Columns("Barcode")
            
            Me.columnItemCount = MyBase.Columns("ItemCount")
            
            Me.columnItemBuyPrice = MyBase.Columns("ItemBuyPrice")
            
            Me.columnItemSellPrice = MyBase.Columns("ItemSellPrice")
            
            Me.columnPk_receipt_details = MyBase.Columns("Pk_receipt_details")
            
            Me.columnfk_receipt = MyBase.Columns("fk_receipt")
            
            Me.columnfk_Item = MyBase.Columns("fk_Item")
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            
            Me.columnReciptID = New Global.System.Data.DataColumn("ReciptID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnReciptID)
            
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnBarcode)
            
            Me.columnItemCount = New Global.System.Data.DataColumn("ItemCount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnItemCount)
            
            Me.columnItemBuyPrice = New Global.System.Data.DataColumn("ItemBuyPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnItemBuyPrice)
            
            Me.columnItemSellPrice = New Global.System.Data.DataColumn("ItemSellPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnItemSellPrice)
            
            Me.columnPk_receipt_details = New Global.System.Data.DataColumn("Pk_receipt_details", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnPk_receipt_details)
            
            Me.columnfk_receipt = New Global.System.Data.DataColumn("fk_receipt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnfk_receipt)
            
            Me.columnfk_Item = New Global.System.Data.DataColumn("fk_Item", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            
            MyBase.Columns.Add(Me.columnfk_Item)
            
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReciptID}, true))
            
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint2", New Global.System.Data.DataColumn() {Me.columnPk_receipt_details}, false))
            
            Me.columnReciptID.AutoIncrement = true
            
            Me.columnReciptID.AutoIncrementSeed = -1
            
            Me.columnReciptID.AutoIncrementStep = -1
            
            Me.columnReciptID.AllowDBNull = false
            
            Me.columnReciptID.Unique = true
            
            Me.columnBarcode.MaxLength = 255
            
            Me.columnPk_receipt_details.AutoIncrement = true
            
            Me.columnPk_receipt_details.AutoIncrementSeed = -1
            
            Me.columnPk_receipt_details.AutoIncrementStep = -1
            
            Me.columnPk_receipt_details.AllowDBNull = false
            
            Me.columnPk_receipt_details.Unique = true
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_ReciptDetailsRow() As tbl_ReciptDetailsRow
            
            Return CType(Me.NewRow,tbl_ReciptDetailsRow)
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            
            Return New tbl_ReciptDetailsRow(builder)
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            
            Return GetType(tbl_ReciptDetailsRow)
            
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            
            MyBase.OnRowChanged(e)
            
            RaiseEvent tbl_ReciptDetailsRowChanged(Me, New tbl_ReciptDetailsRowChangeEvent(CType(e.Row,tbl_ReciptDetailsRow), e.Action))
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            
            MyBase.OnRowChanging(e)
            
            RaiseEvent tbl_ReciptDetailsRowChanging(Me, New tbl_ReciptDetailsRowChangeEvent(CType(e.Row,tbl_ReciptDetailsRow), e.Action))
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            
            MyBase.OnRowDeleted(e)
            
            RaiseEvent tbl_ReciptDetailsRowDeleted(Me, New tbl_ReciptDetailsRowChangeEvent(CType(e.Row,tbl_ReciptDetailsRow), e.Action))
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            
            MyBase.OnRowDeleting(e)
            
            RaiseEvent tbl_ReciptDetailsRowDeleting(Me, New tbl_ReciptDetailsRowChangeEvent(CType(e.Row,tbl_ReciptDetailsRow), e.Action))
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_ReciptDetailsRow(ByVal row As tbl_ReciptDetailsRow)
            
            Me.Rows.Remove(row)
            
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            
            Dim ds As jaldalio_DBDataSet = New jaldalio_DBDataSet()
            
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            
            any1.MinOccurs = New Decimal(0)
            
            any1.MaxOccurs = Decimal.MaxValue
            
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            
            sequence.Items.Add(any1)
            
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            
            any2.MinOccurs = New Decimal(1)
            
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            
            sequence.Items.Add(any2)
            
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            
            attribute1.Name = "namespace"
            
            attribute1.FixedValue = ds.Namespace
            
            type.Attributes.Add(attribute1)
            
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            
            attribute2.Name = "tableTypeName"
            
            attribute2.FixedValue = "tbl_ReciptDetailsDataTable"
            
            type.Attributes.Add(attribute2)
            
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
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_vendorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_vendorsRow)
        
        Private columnpk_vendors As Global.System.Data.DataColumn
        
        Private columnvendorname As Global.System.Data.DataColumn
        
        Private columnTel_no As Global.System.Data.DataColumn
        
        Private columnFax_no As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnMob_no1 As Global.System.Data.DataColumn
        
        Private columnMob_no2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_vendors"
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
        Public ReadOnly Property pk_vendorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpk_vendors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vendornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tel_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fax_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mob_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMob_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mob_no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMob_no2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_vendorsRow
            Get
                Return CType(Me.Rows(index),tbl_vendorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_vendorsRowChanging As tbl_vendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_vendorsRowChanged As tbl_vendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_vendorsRowDeleting As tbl_vendorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_vendorsRowDeleted As tbl_vendorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_vendorsRow(ByVal row As tbl_vendorsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_vendorsRow(ByVal vendorname As String, ByVal Tel_no As String, ByVal Fax_no As String, ByVal email As String, ByVal Mob_no1 As String, ByVal Mob_no2 As String) As tbl_vendorsRow
            Dim rowtbl_vendorsRow As tbl_vendorsRow = CType(Me.NewRow,tbl_vendorsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vendorname, Tel_no, Fax_no, email, Mob_no1, Mob_no2}
            rowtbl_vendorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_vendorsRow)
            Return rowtbl_vendorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBypk_vendors(ByVal pk_vendors As Integer) As tbl_vendorsRow
            Return CType(Me.Rows.Find(New Object() {pk_vendors}),tbl_vendorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_vendorsDataTable = CType(MyBase.Clone,tbl_vendorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_vendorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnpk_vendors = MyBase.Columns("pk_vendors")
            Me.columnvendorname = MyBase.Columns("vendorname")
            Me.columnTel_no = MyBase.Columns("Tel_no")
            Me.columnFax_no = MyBase.Columns("Fax_no")
            Me.columnemail = MyBase.Columns("email")
            Me.columnMob_no1 = MyBase.Columns("Mob_no1")
            Me.columnMob_no2 = MyBase.Columns("Mob_no2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnpk_vendors = New Global.System.Data.DataColumn("pk_vendors", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpk_vendors)
            Me.columnvendorname = New Global.System.Data.DataColumn("vendorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvendorname)
            Me.columnTel_no = New Global.System.Data.DataColumn("Tel_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_no)
            Me.columnFax_no = New Global.System.Data.DataColumn("Fax_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_no)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnMob_no1 = New Global.System.Data.DataColumn("Mob_no1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMob_no1)
            Me.columnMob_no2 = New Global.System.Data.DataColumn("Mob_no2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMob_no2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnpk_vendors}, true))
            Me.columnpk_vendors.AutoIncrement = true
            Me.columnpk_vendors.AutoIncrementSeed = -1
            Me.columnpk_vendors.AutoIncrementStep = -1
            Me.columnpk_vendors.AllowDBNull = false
            Me.columnpk_vendors.Unique = true
            Me.columnvendorname.MaxLength = 255
            Me.columnTel_no.MaxLength = 255
            Me.columnFax_no.MaxLength = 255
            Me.columnemail.MaxLength = 255
            Me.columnMob_no1.MaxLength = 255
            Me.columnMob_no2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_vendorsRow() As tbl_vendorsRow
            Return CType(Me.NewRow,tbl_vendorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_vendorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_vendorsRow)
        End Function
        
    End Class
    
End Class
