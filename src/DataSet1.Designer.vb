'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableEMP_APPRAISAL As EMP_APPRAISALDataTable
    
    Private tableEMP_ATTENDANC As EMP_ATTENDANCDataTable
    
    Private tableEMP_RECRUITMENT As EMP_RECRUITMENTDataTable
    
    Private tableEMP_SAL As EMP_SALDataTable
    
    Private tableEMP_VACANCIES As EMP_VACANCIESDataTable
    
    Private tablePASSWORD As PASSWORDDataTable
    
    Private tablePERSONAL_DETAIL As PERSONAL_DETAILDataTable
    
    Private relationEMP_APPRAISAL_CON As Global.System.Data.DataRelation
    
    Private relationFK As Global.System.Data.DataRelation
    
    Private relationEMP_SAL_CON As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("EMP_APPRAISAL")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_APPRAISALDataTable(ds.Tables("EMP_APPRAISAL")))
            End If
            If (Not (ds.Tables("EMP_ATTENDANC")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_ATTENDANCDataTable(ds.Tables("EMP_ATTENDANC")))
            End If
            If (Not (ds.Tables("EMP_RECRUITMENT")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_RECRUITMENTDataTable(ds.Tables("EMP_RECRUITMENT")))
            End If
            If (Not (ds.Tables("EMP_SAL")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_SALDataTable(ds.Tables("EMP_SAL")))
            End If
            If (Not (ds.Tables("EMP_VACANCIES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_VACANCIESDataTable(ds.Tables("EMP_VACANCIES")))
            End If
            If (Not (ds.Tables("PASSWORD")) Is Nothing) Then
                MyBase.Tables.Add(New PASSWORDDataTable(ds.Tables("PASSWORD")))
            End If
            If (Not (ds.Tables("PERSONAL_DETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New PERSONAL_DETAILDataTable(ds.Tables("PERSONAL_DETAIL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMP_APPRAISAL() As EMP_APPRAISALDataTable
        Get
            Return Me.tableEMP_APPRAISAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMP_ATTENDANC() As EMP_ATTENDANCDataTable
        Get
            Return Me.tableEMP_ATTENDANC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMP_RECRUITMENT() As EMP_RECRUITMENTDataTable
        Get
            Return Me.tableEMP_RECRUITMENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMP_SAL() As EMP_SALDataTable
        Get
            Return Me.tableEMP_SAL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EMP_VACANCIES() As EMP_VACANCIESDataTable
        Get
            Return Me.tableEMP_VACANCIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PASSWORD() As PASSWORDDataTable
        Get
            Return Me.tablePASSWORD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PERSONAL_DETAIL() As PERSONAL_DETAILDataTable
        Get
            Return Me.tablePERSONAL_DETAIL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("EMP_APPRAISAL")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_APPRAISALDataTable(ds.Tables("EMP_APPRAISAL")))
            End If
            If (Not (ds.Tables("EMP_ATTENDANC")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_ATTENDANCDataTable(ds.Tables("EMP_ATTENDANC")))
            End If
            If (Not (ds.Tables("EMP_RECRUITMENT")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_RECRUITMENTDataTable(ds.Tables("EMP_RECRUITMENT")))
            End If
            If (Not (ds.Tables("EMP_SAL")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_SALDataTable(ds.Tables("EMP_SAL")))
            End If
            If (Not (ds.Tables("EMP_VACANCIES")) Is Nothing) Then
                MyBase.Tables.Add(New EMP_VACANCIESDataTable(ds.Tables("EMP_VACANCIES")))
            End If
            If (Not (ds.Tables("PASSWORD")) Is Nothing) Then
                MyBase.Tables.Add(New PASSWORDDataTable(ds.Tables("PASSWORD")))
            End If
            If (Not (ds.Tables("PERSONAL_DETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New PERSONAL_DETAILDataTable(ds.Tables("PERSONAL_DETAIL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEMP_APPRAISAL = CType(MyBase.Tables("EMP_APPRAISAL"),EMP_APPRAISALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMP_APPRAISAL) Is Nothing) Then
                Me.tableEMP_APPRAISAL.InitVars
            End If
        End If
        Me.tableEMP_ATTENDANC = CType(MyBase.Tables("EMP_ATTENDANC"),EMP_ATTENDANCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMP_ATTENDANC) Is Nothing) Then
                Me.tableEMP_ATTENDANC.InitVars
            End If
        End If
        Me.tableEMP_RECRUITMENT = CType(MyBase.Tables("EMP_RECRUITMENT"),EMP_RECRUITMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMP_RECRUITMENT) Is Nothing) Then
                Me.tableEMP_RECRUITMENT.InitVars
            End If
        End If
        Me.tableEMP_SAL = CType(MyBase.Tables("EMP_SAL"),EMP_SALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMP_SAL) Is Nothing) Then
                Me.tableEMP_SAL.InitVars
            End If
        End If
        Me.tableEMP_VACANCIES = CType(MyBase.Tables("EMP_VACANCIES"),EMP_VACANCIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMP_VACANCIES) Is Nothing) Then
                Me.tableEMP_VACANCIES.InitVars
            End If
        End If
        Me.tablePASSWORD = CType(MyBase.Tables("PASSWORD"),PASSWORDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePASSWORD) Is Nothing) Then
                Me.tablePASSWORD.InitVars
            End If
        End If
        Me.tablePERSONAL_DETAIL = CType(MyBase.Tables("PERSONAL_DETAIL"),PERSONAL_DETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePERSONAL_DETAIL) Is Nothing) Then
                Me.tablePERSONAL_DETAIL.InitVars
            End If
        End If
        Me.relationEMP_APPRAISAL_CON = Me.Relations("EMP_APPRAISAL_CON")
        Me.relationFK = Me.Relations("FK")
        Me.relationEMP_SAL_CON = Me.Relations("EMP_SAL_CON")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEMP_APPRAISAL = New EMP_APPRAISALDataTable
        MyBase.Tables.Add(Me.tableEMP_APPRAISAL)
        Me.tableEMP_ATTENDANC = New EMP_ATTENDANCDataTable
        MyBase.Tables.Add(Me.tableEMP_ATTENDANC)
        Me.tableEMP_RECRUITMENT = New EMP_RECRUITMENTDataTable
        MyBase.Tables.Add(Me.tableEMP_RECRUITMENT)
        Me.tableEMP_SAL = New EMP_SALDataTable
        MyBase.Tables.Add(Me.tableEMP_SAL)
        Me.tableEMP_VACANCIES = New EMP_VACANCIESDataTable
        MyBase.Tables.Add(Me.tableEMP_VACANCIES)
        Me.tablePASSWORD = New PASSWORDDataTable
        MyBase.Tables.Add(Me.tablePASSWORD)
        Me.tablePERSONAL_DETAIL = New PERSONAL_DETAILDataTable
        MyBase.Tables.Add(Me.tablePERSONAL_DETAIL)
        Me.relationEMP_APPRAISAL_CON = New Global.System.Data.DataRelation("EMP_APPRAISAL_CON", New Global.System.Data.DataColumn() {Me.tablePERSONAL_DETAIL.EMPIDColumn}, New Global.System.Data.DataColumn() {Me.tableEMP_APPRAISAL.EMPIDColumn}, false)
        Me.Relations.Add(Me.relationEMP_APPRAISAL_CON)
        Me.relationFK = New Global.System.Data.DataRelation("FK", New Global.System.Data.DataColumn() {Me.tablePERSONAL_DETAIL.EMPIDColumn}, New Global.System.Data.DataColumn() {Me.tableEMP_ATTENDANC.EMPIDColumn}, false)
        Me.Relations.Add(Me.relationFK)
        Me.relationEMP_SAL_CON = New Global.System.Data.DataRelation("EMP_SAL_CON", New Global.System.Data.DataColumn() {Me.tablePERSONAL_DETAIL.EMPIDColumn}, New Global.System.Data.DataColumn() {Me.tableEMP_SAL.EMPIDColumn}, false)
        Me.Relations.Add(Me.relationEMP_SAL_CON)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMP_APPRAISAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMP_ATTENDANC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMP_RECRUITMENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMP_SAL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEMP_VACANCIES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePASSWORD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePERSONAL_DETAIL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    Public Delegate Sub EMP_APPRAISALRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_APPRAISALRowChangeEvent)
    
    Public Delegate Sub EMP_ATTENDANCRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_ATTENDANCRowChangeEvent)
    
    Public Delegate Sub EMP_RECRUITMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_RECRUITMENTRowChangeEvent)
    
    Public Delegate Sub EMP_SALRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_SALRowChangeEvent)
    
    Public Delegate Sub EMP_VACANCIESRowChangeEventHandler(ByVal sender As Object, ByVal e As EMP_VACANCIESRowChangeEvent)
    
    Public Delegate Sub PASSWORDRowChangeEventHandler(ByVal sender As Object, ByVal e As PASSWORDRowChangeEvent)
    
    Public Delegate Sub PERSONAL_DETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As PERSONAL_DETAILRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EMP_APPRAISALDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMP_APPRAISALRow)
        
        Private columnEMPID As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnDESIGNATION As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnAPPREREPORT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMP_APPRAISAL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESIGNATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESIGNATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APPREREPORTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPREREPORT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMP_APPRAISALRow
            Get
                Return CType(Me.Rows(index),EMP_APPRAISALRow)
            End Get
        End Property
        
        Public Event EMP_APPRAISALRowChanging As EMP_APPRAISALRowChangeEventHandler
        
        Public Event EMP_APPRAISALRowChanged As EMP_APPRAISALRowChangeEventHandler
        
        Public Event EMP_APPRAISALRowDeleting As EMP_APPRAISALRowChangeEventHandler
        
        Public Event EMP_APPRAISALRowDeleted As EMP_APPRAISALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMP_APPRAISALRow(ByVal row As EMP_APPRAISALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMP_APPRAISALRow(ByVal parentPERSONAL_DETAILRowByEMP_APPRAISAL_CON As PERSONAL_DETAILRow, ByVal NAME As String, ByVal DESIGNATION As String, ByVal DEPT As String, ByVal APPREREPORT As String) As EMP_APPRAISALRow
            Dim rowEMP_APPRAISALRow As EMP_APPRAISALRow = CType(Me.NewRow,EMP_APPRAISALRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NAME, DESIGNATION, DEPT, APPREREPORT}
            If (Not (parentPERSONAL_DETAILRowByEMP_APPRAISAL_CON) Is Nothing) Then
                columnValuesArray(0) = parentPERSONAL_DETAILRowByEMP_APPRAISAL_CON(0)
            End If
            rowEMP_APPRAISALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMP_APPRAISALRow)
            Return rowEMP_APPRAISALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEMPID(ByVal EMPID As String) As EMP_APPRAISALRow
            Return CType(Me.Rows.Find(New Object() {EMPID}),EMP_APPRAISALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMP_APPRAISALDataTable = CType(MyBase.Clone,EMP_APPRAISALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMP_APPRAISALDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEMPID = MyBase.Columns("EMPID")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnDESIGNATION = MyBase.Columns("DESIGNATION")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnAPPREREPORT = MyBase.Columns("APPREREPORT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEMPID = New Global.System.Data.DataColumn("EMPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPID)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnDESIGNATION = New Global.System.Data.DataColumn("DESIGNATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESIGNATION)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnAPPREREPORT = New Global.System.Data.DataColumn("APPREREPORT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPREREPORT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEMPID}, true))
            Me.columnEMPID.AllowDBNull = false
            Me.columnEMPID.Unique = true
            Me.columnEMPID.MaxLength = 10
            Me.columnNAME.AllowDBNull = false
            Me.columnNAME.MaxLength = 15
            Me.columnDESIGNATION.MaxLength = 10
            Me.columnDEPT.MaxLength = 10
            Me.columnAPPREREPORT.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_APPRAISALRow() As EMP_APPRAISALRow
            Return CType(Me.NewRow,EMP_APPRAISALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_APPRAISALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_APPRAISALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_APPRAISALRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_APPRAISALRowChanged(Me, New EMP_APPRAISALRowChangeEvent(CType(e.Row,EMP_APPRAISALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_APPRAISALRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_APPRAISALRowChanging(Me, New EMP_APPRAISALRowChangeEvent(CType(e.Row,EMP_APPRAISALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_APPRAISALRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_APPRAISALRowDeleted(Me, New EMP_APPRAISALRowChangeEvent(CType(e.Row,EMP_APPRAISALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_APPRAISALRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_APPRAISALRowDeleting(Me, New EMP_APPRAISALRowChangeEvent(CType(e.Row,EMP_APPRAISALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_APPRAISALRow(ByVal row As EMP_APPRAISALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_APPRAISALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EMP_ATTENDANCDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMP_ATTENDANCRow)
        
        Private columnEMPID As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnDAT As Global.System.Data.DataColumn
        
        Private columnATTENDANC As Global.System.Data.DataColumn
        
        Private columnOVERTIME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMP_ATTENDANC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ATTENDANCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnATTENDANC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OVERTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVERTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMP_ATTENDANCRow
            Get
                Return CType(Me.Rows(index),EMP_ATTENDANCRow)
            End Get
        End Property
        
        Public Event EMP_ATTENDANCRowChanging As EMP_ATTENDANCRowChangeEventHandler
        
        Public Event EMP_ATTENDANCRowChanged As EMP_ATTENDANCRowChangeEventHandler
        
        Public Event EMP_ATTENDANCRowDeleting As EMP_ATTENDANCRowChangeEventHandler
        
        Public Event EMP_ATTENDANCRowDeleted As EMP_ATTENDANCRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMP_ATTENDANCRow(ByVal row As EMP_ATTENDANCRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMP_ATTENDANCRow(ByVal parentPERSONAL_DETAILRowByFK As PERSONAL_DETAILRow, ByVal NAME As String, ByVal DAT As Date, ByVal ATTENDANC As String, ByVal OVERTIME As Double) As EMP_ATTENDANCRow
            Dim rowEMP_ATTENDANCRow As EMP_ATTENDANCRow = CType(Me.NewRow,EMP_ATTENDANCRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NAME, DAT, ATTENDANC, OVERTIME}
            If (Not (parentPERSONAL_DETAILRowByFK) Is Nothing) Then
                columnValuesArray(0) = parentPERSONAL_DETAILRowByFK(0)
            End If
            rowEMP_ATTENDANCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMP_ATTENDANCRow)
            Return rowEMP_ATTENDANCRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEMPIDDAT(ByVal EMPID As String, ByVal DAT As Date) As EMP_ATTENDANCRow
            Return CType(Me.Rows.Find(New Object() {EMPID, DAT}),EMP_ATTENDANCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMP_ATTENDANCDataTable = CType(MyBase.Clone,EMP_ATTENDANCDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMP_ATTENDANCDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEMPID = MyBase.Columns("EMPID")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnDAT = MyBase.Columns("DAT")
            Me.columnATTENDANC = MyBase.Columns("ATTENDANC")
            Me.columnOVERTIME = MyBase.Columns("OVERTIME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEMPID = New Global.System.Data.DataColumn("EMPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPID)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnDAT = New Global.System.Data.DataColumn("DAT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAT)
            Me.columnATTENDANC = New Global.System.Data.DataColumn("ATTENDANC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnATTENDANC)
            Me.columnOVERTIME = New Global.System.Data.DataColumn("OVERTIME", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVERTIME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEMPID, Me.columnDAT}, true))
            Me.columnEMPID.AllowDBNull = false
            Me.columnEMPID.MaxLength = 10
            Me.columnNAME.AllowDBNull = false
            Me.columnNAME.MaxLength = 15
            Me.columnDAT.AllowDBNull = false
            Me.columnATTENDANC.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_ATTENDANCRow() As EMP_ATTENDANCRow
            Return CType(Me.NewRow,EMP_ATTENDANCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_ATTENDANCRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_ATTENDANCRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_ATTENDANCRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_ATTENDANCRowChanged(Me, New EMP_ATTENDANCRowChangeEvent(CType(e.Row,EMP_ATTENDANCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_ATTENDANCRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_ATTENDANCRowChanging(Me, New EMP_ATTENDANCRowChangeEvent(CType(e.Row,EMP_ATTENDANCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_ATTENDANCRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_ATTENDANCRowDeleted(Me, New EMP_ATTENDANCRowChangeEvent(CType(e.Row,EMP_ATTENDANCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_ATTENDANCRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_ATTENDANCRowDeleting(Me, New EMP_ATTENDANCRowChangeEvent(CType(e.Row,EMP_ATTENDANCRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_ATTENDANCRow(ByVal row As EMP_ATTENDANCRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_ATTENDANCDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EMP_RECRUITMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMP_RECRUITMENTRow)
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnNO_OF_RECRUITMENT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMP_RECRUITMENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_OF_RECRUITMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_OF_RECRUITMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMP_RECRUITMENTRow
            Get
                Return CType(Me.Rows(index),EMP_RECRUITMENTRow)
            End Get
        End Property
        
        Public Event EMP_RECRUITMENTRowChanging As EMP_RECRUITMENTRowChangeEventHandler
        
        Public Event EMP_RECRUITMENTRowChanged As EMP_RECRUITMENTRowChangeEventHandler
        
        Public Event EMP_RECRUITMENTRowDeleting As EMP_RECRUITMENTRowChangeEventHandler
        
        Public Event EMP_RECRUITMENTRowDeleted As EMP_RECRUITMENTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMP_RECRUITMENTRow(ByVal row As EMP_RECRUITMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMP_RECRUITMENTRow(ByVal DEPT As String, ByVal NO_OF_RECRUITMENT As Double) As EMP_RECRUITMENTRow
            Dim rowEMP_RECRUITMENTRow As EMP_RECRUITMENTRow = CType(Me.NewRow,EMP_RECRUITMENTRow)
            Dim columnValuesArray() As Object = New Object() {DEPT, NO_OF_RECRUITMENT}
            rowEMP_RECRUITMENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMP_RECRUITMENTRow)
            Return rowEMP_RECRUITMENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDEPT(ByVal DEPT As String) As EMP_RECRUITMENTRow
            Return CType(Me.Rows.Find(New Object() {DEPT}),EMP_RECRUITMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMP_RECRUITMENTDataTable = CType(MyBase.Clone,EMP_RECRUITMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMP_RECRUITMENTDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnNO_OF_RECRUITMENT = MyBase.Columns("NO_OF_RECRUITMENT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnNO_OF_RECRUITMENT = New Global.System.Data.DataColumn("NO_OF_RECRUITMENT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_OF_RECRUITMENT)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDEPT}, true))
            Me.columnDEPT.AllowDBNull = false
            Me.columnDEPT.Unique = true
            Me.columnDEPT.MaxLength = 10
            Me.columnNO_OF_RECRUITMENT.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_RECRUITMENTRow() As EMP_RECRUITMENTRow
            Return CType(Me.NewRow,EMP_RECRUITMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_RECRUITMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_RECRUITMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_RECRUITMENTRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_RECRUITMENTRowChanged(Me, New EMP_RECRUITMENTRowChangeEvent(CType(e.Row,EMP_RECRUITMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_RECRUITMENTRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_RECRUITMENTRowChanging(Me, New EMP_RECRUITMENTRowChangeEvent(CType(e.Row,EMP_RECRUITMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_RECRUITMENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_RECRUITMENTRowDeleted(Me, New EMP_RECRUITMENTRowChangeEvent(CType(e.Row,EMP_RECRUITMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_RECRUITMENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_RECRUITMENTRowDeleting(Me, New EMP_RECRUITMENTRowChangeEvent(CType(e.Row,EMP_RECRUITMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_RECRUITMENTRow(ByVal row As EMP_RECRUITMENTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_RECRUITMENTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EMP_SALDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMP_SALRow)
        
        Private columnEMPID As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnBASIC As Global.System.Data.DataColumn
        
        Private columnDA As Global.System.Data.DataColumn
        
        Private columnPF As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnPOST As Global.System.Data.DataColumn
        
        Private columnMOTH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMP_SAL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BASICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASIC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMP_SALRow
            Get
                Return CType(Me.Rows(index),EMP_SALRow)
            End Get
        End Property
        
        Public Event EMP_SALRowChanging As EMP_SALRowChangeEventHandler
        
        Public Event EMP_SALRowChanged As EMP_SALRowChangeEventHandler
        
        Public Event EMP_SALRowDeleting As EMP_SALRowChangeEventHandler
        
        Public Event EMP_SALRowDeleted As EMP_SALRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMP_SALRow(ByVal row As EMP_SALRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMP_SALRow(ByVal parentPERSONAL_DETAILRowByEMP_SAL_CON As PERSONAL_DETAILRow, ByVal NAME As String, ByVal BASIC As Double, ByVal DA As Double, ByVal PF As Double, ByVal DEPT As String, ByVal POST As String, ByVal MOTH As String) As EMP_SALRow
            Dim rowEMP_SALRow As EMP_SALRow = CType(Me.NewRow,EMP_SALRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NAME, BASIC, DA, PF, DEPT, POST, MOTH}
            If (Not (parentPERSONAL_DETAILRowByEMP_SAL_CON) Is Nothing) Then
                columnValuesArray(0) = parentPERSONAL_DETAILRowByEMP_SAL_CON(0)
            End If
            rowEMP_SALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMP_SALRow)
            Return rowEMP_SALRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEMPIDMOTH(ByVal EMPID As String, ByVal MOTH As String) As EMP_SALRow
            Return CType(Me.Rows.Find(New Object() {EMPID, MOTH}),EMP_SALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMP_SALDataTable = CType(MyBase.Clone,EMP_SALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMP_SALDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEMPID = MyBase.Columns("EMPID")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnBASIC = MyBase.Columns("BASIC")
            Me.columnDA = MyBase.Columns("DA")
            Me.columnPF = MyBase.Columns("PF")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnPOST = MyBase.Columns("POST")
            Me.columnMOTH = MyBase.Columns("MOTH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEMPID = New Global.System.Data.DataColumn("EMPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPID)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnBASIC = New Global.System.Data.DataColumn("BASIC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASIC)
            Me.columnDA = New Global.System.Data.DataColumn("DA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA)
            Me.columnPF = New Global.System.Data.DataColumn("PF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPF)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnPOST = New Global.System.Data.DataColumn("POST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOST)
            Me.columnMOTH = New Global.System.Data.DataColumn("MOTH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOTH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEMPID, Me.columnMOTH}, true))
            Me.columnEMPID.AllowDBNull = false
            Me.columnEMPID.MaxLength = 10
            Me.columnNAME.AllowDBNull = false
            Me.columnNAME.MaxLength = 15
            Me.columnDEPT.MaxLength = 10
            Me.columnPOST.MaxLength = 10
            Me.columnMOTH.AllowDBNull = false
            Me.columnMOTH.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_SALRow() As EMP_SALRow
            Return CType(Me.NewRow,EMP_SALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_SALRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_SALRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_SALRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_SALRowChanged(Me, New EMP_SALRowChangeEvent(CType(e.Row,EMP_SALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_SALRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_SALRowChanging(Me, New EMP_SALRowChangeEvent(CType(e.Row,EMP_SALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_SALRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_SALRowDeleted(Me, New EMP_SALRowChangeEvent(CType(e.Row,EMP_SALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_SALRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_SALRowDeleting(Me, New EMP_SALRowChangeEvent(CType(e.Row,EMP_SALRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_SALRow(ByVal row As EMP_SALRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_SALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class EMP_VACANCIESDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMP_VACANCIESRow)
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnNO_VACC As Global.System.Data.DataColumn
        
        Private columnPOSITION As Global.System.Data.DataColumn
        
        Private columnDEADLINE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMP_VACANCIES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NO_VACCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_VACC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEADLINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEADLINE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMP_VACANCIESRow
            Get
                Return CType(Me.Rows(index),EMP_VACANCIESRow)
            End Get
        End Property
        
        Public Event EMP_VACANCIESRowChanging As EMP_VACANCIESRowChangeEventHandler
        
        Public Event EMP_VACANCIESRowChanged As EMP_VACANCIESRowChangeEventHandler
        
        Public Event EMP_VACANCIESRowDeleting As EMP_VACANCIESRowChangeEventHandler
        
        Public Event EMP_VACANCIESRowDeleted As EMP_VACANCIESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEMP_VACANCIESRow(ByVal row As EMP_VACANCIESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEMP_VACANCIESRow(ByVal DEPT As String, ByVal NO_VACC As Double, ByVal POSITION As String, ByVal DEADLINE As Date) As EMP_VACANCIESRow
            Dim rowEMP_VACANCIESRow As EMP_VACANCIESRow = CType(Me.NewRow,EMP_VACANCIESRow)
            Dim columnValuesArray() As Object = New Object() {DEPT, NO_VACC, POSITION, DEADLINE}
            rowEMP_VACANCIESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEMP_VACANCIESRow)
            Return rowEMP_VACANCIESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDEPTPOSITION(ByVal DEPT As String, ByVal POSITION As String) As EMP_VACANCIESRow
            Return CType(Me.Rows.Find(New Object() {DEPT, POSITION}),EMP_VACANCIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EMP_VACANCIESDataTable = CType(MyBase.Clone,EMP_VACANCIESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EMP_VACANCIESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnNO_VACC = MyBase.Columns("NO_VACC")
            Me.columnPOSITION = MyBase.Columns("POSITION")
            Me.columnDEADLINE = MyBase.Columns("DEADLINE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnNO_VACC = New Global.System.Data.DataColumn("NO_VACC", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_VACC)
            Me.columnPOSITION = New Global.System.Data.DataColumn("POSITION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOSITION)
            Me.columnDEADLINE = New Global.System.Data.DataColumn("DEADLINE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEADLINE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDEPT, Me.columnPOSITION}, true))
            Me.columnDEPT.AllowDBNull = false
            Me.columnDEPT.MaxLength = 10
            Me.columnNO_VACC.AllowDBNull = false
            Me.columnPOSITION.AllowDBNull = false
            Me.columnPOSITION.MaxLength = 10
            Me.columnDEADLINE.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEMP_VACANCIESRow() As EMP_VACANCIESRow
            Return CType(Me.NewRow,EMP_VACANCIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EMP_VACANCIESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EMP_VACANCIESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EMP_VACANCIESRowChangedEvent) Is Nothing) Then
                RaiseEvent EMP_VACANCIESRowChanged(Me, New EMP_VACANCIESRowChangeEvent(CType(e.Row,EMP_VACANCIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EMP_VACANCIESRowChangingEvent) Is Nothing) Then
                RaiseEvent EMP_VACANCIESRowChanging(Me, New EMP_VACANCIESRowChangeEvent(CType(e.Row,EMP_VACANCIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EMP_VACANCIESRowDeletedEvent) Is Nothing) Then
                RaiseEvent EMP_VACANCIESRowDeleted(Me, New EMP_VACANCIESRowChangeEvent(CType(e.Row,EMP_VACANCIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EMP_VACANCIESRowDeletingEvent) Is Nothing) Then
                RaiseEvent EMP_VACANCIESRowDeleting(Me, New EMP_VACANCIESRowChangeEvent(CType(e.Row,EMP_VACANCIESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEMP_VACANCIESRow(ByVal row As EMP_VACANCIESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EMP_VACANCIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PASSWORDDataTable
        Inherits Global.System.Data.TypedTableBase(Of PASSWORDRow)
        
        Private columnUSERNAME As Global.System.Data.DataColumn
        
        Private columnPASSWORD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PASSWORD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USERNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSERNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PASSWORDRow
            Get
                Return CType(Me.Rows(index),PASSWORDRow)
            End Get
        End Property
        
        Public Event PASSWORDRowChanging As PASSWORDRowChangeEventHandler
        
        Public Event PASSWORDRowChanged As PASSWORDRowChangeEventHandler
        
        Public Event PASSWORDRowDeleting As PASSWORDRowChangeEventHandler
        
        Public Event PASSWORDRowDeleted As PASSWORDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPASSWORDRow(ByVal row As PASSWORDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPASSWORDRow(ByVal USERNAME As String, ByVal PASSWORD As String) As PASSWORDRow
            Dim rowPASSWORDRow As PASSWORDRow = CType(Me.NewRow,PASSWORDRow)
            Dim columnValuesArray() As Object = New Object() {USERNAME, PASSWORD}
            rowPASSWORDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPASSWORDRow)
            Return rowPASSWORDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUSERNAME(ByVal USERNAME As String) As PASSWORDRow
            Return CType(Me.Rows.Find(New Object() {USERNAME}),PASSWORDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PASSWORDDataTable = CType(MyBase.Clone,PASSWORDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PASSWORDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUSERNAME = MyBase.Columns("USERNAME")
            Me.columnPASSWORD = MyBase.Columns("PASSWORD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUSERNAME = New Global.System.Data.DataColumn("USERNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSERNAME)
            Me.columnPASSWORD = New Global.System.Data.DataColumn("PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWORD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUSERNAME}, true))
            Me.columnUSERNAME.AllowDBNull = false
            Me.columnUSERNAME.Unique = true
            Me.columnUSERNAME.MaxLength = 10
            Me.columnPASSWORD.AllowDBNull = false
            Me.columnPASSWORD.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPASSWORDRow() As PASSWORDRow
            Return CType(Me.NewRow,PASSWORDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PASSWORDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PASSWORDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PASSWORDRowChangedEvent) Is Nothing) Then
                RaiseEvent PASSWORDRowChanged(Me, New PASSWORDRowChangeEvent(CType(e.Row,PASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PASSWORDRowChangingEvent) Is Nothing) Then
                RaiseEvent PASSWORDRowChanging(Me, New PASSWORDRowChangeEvent(CType(e.Row,PASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PASSWORDRowDeletedEvent) Is Nothing) Then
                RaiseEvent PASSWORDRowDeleted(Me, New PASSWORDRowChangeEvent(CType(e.Row,PASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PASSWORDRowDeletingEvent) Is Nothing) Then
                RaiseEvent PASSWORDRowDeleting(Me, New PASSWORDRowChangeEvent(CType(e.Row,PASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePASSWORDRow(ByVal row As PASSWORDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PASSWORDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PERSONAL_DETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of PERSONAL_DETAILRow)
        
        Private columnEMPID As Global.System.Data.DataColumn

        Private columnNAME As Global.System.Data.DataColumn

        Private columnFNAME As Global.System.Data.DataColumn

        Private columnADDRESS As Global.System.Data.DataColumn

        Private columnMADD As Global.System.Data.DataColumn

        Private columnAGE As Global.System.Data.DataColumn

        Private columnTELEPHONE As Global.System.Data.DataColumn

        Private columnMOBNO As Global.System.Data.DataColumn

        Private columnDOB As Global.System.Data.DataColumn

        Private columnHIREDATE As Global.System.Data.DataColumn

        Private columnDEPT As Global.System.Data.DataColumn

        Private columnDEGIANATION As Global.System.Data.DataColumn

        Private columnSALARY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PERSONAL_DETAIL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADDRESSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MADDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMADD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TELEPHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTELEPHONE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOBNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMOBNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIREDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIREDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEGIANATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEGIANATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SALARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PERSONAL_DETAILRow
            Get
                Return CType(Me.Rows(index),PERSONAL_DETAILRow)
            End Get
        End Property
        
        Public Event PERSONAL_DETAILRowChanging As PERSONAL_DETAILRowChangeEventHandler
        
        Public Event PERSONAL_DETAILRowChanged As PERSONAL_DETAILRowChangeEventHandler
        
        Public Event PERSONAL_DETAILRowDeleting As PERSONAL_DETAILRowChangeEventHandler
        
        Public Event PERSONAL_DETAILRowDeleted As PERSONAL_DETAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPERSONAL_DETAILRow(ByVal row As PERSONAL_DETAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPERSONAL_DETAILRow(ByVal EMPID As String, ByVal NAME As String, ByVal FNAME As String, ByVal ADDRESS As String, ByVal MADD As String, ByVal AGE As Double, ByVal TELEPHONE As Double, ByVal MOBNO As Double, ByVal DOB As Date, ByVal HIREDATE As Date, ByVal DEPT As String, ByVal DEGIANATION As String, ByVal SALARY As Double) As PERSONAL_DETAILRow
            Dim rowPERSONAL_DETAILRow As PERSONAL_DETAILRow = CType(Me.NewRow,PERSONAL_DETAILRow)
            Dim columnValuesArray() As Object = New Object() {EMPID, NAME, FNAME, ADDRESS, MADD, AGE, TELEPHONE, MOBNO, DOB, HIREDATE, DEPT, DEGIANATION, SALARY}
            rowPERSONAL_DETAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPERSONAL_DETAILRow)
            Return rowPERSONAL_DETAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEMPID(ByVal EMPID As String) As PERSONAL_DETAILRow
            Return CType(Me.Rows.Find(New Object() {EMPID}),PERSONAL_DETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PERSONAL_DETAILDataTable = CType(MyBase.Clone,PERSONAL_DETAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PERSONAL_DETAILDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEMPID = MyBase.Columns("EMPID")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnFNAME = MyBase.Columns("FNAME")
            Me.columnADDRESS = MyBase.Columns("ADDRESS")
            Me.columnMADD = MyBase.Columns("MADD")
            Me.columnAGE = MyBase.Columns("AGE")
            Me.columnTELEPHONE = MyBase.Columns("TELEPHONE")
            Me.columnMOBNO = MyBase.Columns("MOBNO")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnHIREDATE = MyBase.Columns("HIREDATE")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnDEGIANATION = MyBase.Columns("DEGIANATION")
            Me.columnSALARY = MyBase.Columns("SALARY")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEMPID = New Global.System.Data.DataColumn("EMPID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPID)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnFNAME = New Global.System.Data.DataColumn("FNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFNAME)
            Me.columnADDRESS = New Global.System.Data.DataColumn("ADDRESS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS)
            Me.columnMADD = New Global.System.Data.DataColumn("MADD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMADD)
            Me.columnAGE = New Global.System.Data.DataColumn("AGE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGE)
            Me.columnTELEPHONE = New Global.System.Data.DataColumn("TELEPHONE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTELEPHONE)
            Me.columnMOBNO = New Global.System.Data.DataColumn("MOBNO", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOBNO)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnHIREDATE = New Global.System.Data.DataColumn("HIREDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIREDATE)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnDEGIANATION = New Global.System.Data.DataColumn("DEGIANATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGIANATION)
            Me.columnSALARY = New Global.System.Data.DataColumn("SALARY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALARY)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEMPID}, true))
            Me.columnEMPID.AllowDBNull = false
            Me.columnEMPID.Unique = true
            Me.columnEMPID.MaxLength = 10
            Me.columnNAME.AllowDBNull = false
            Me.columnNAME.MaxLength = 15
            Me.columnFNAME.MaxLength = 15
            Me.columnADDRESS.MaxLength = 20
            Me.columnMADD.MaxLength = 20
            Me.columnDEPT.MaxLength = 10
            Me.columnDEGIANATION.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPERSONAL_DETAILRow() As PERSONAL_DETAILRow
            Return CType(Me.NewRow,PERSONAL_DETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PERSONAL_DETAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PERSONAL_DETAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PERSONAL_DETAILRowChangedEvent) Is Nothing) Then
                RaiseEvent PERSONAL_DETAILRowChanged(Me, New PERSONAL_DETAILRowChangeEvent(CType(e.Row,PERSONAL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PERSONAL_DETAILRowChangingEvent) Is Nothing) Then
                RaiseEvent PERSONAL_DETAILRowChanging(Me, New PERSONAL_DETAILRowChangeEvent(CType(e.Row,PERSONAL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PERSONAL_DETAILRowDeletedEvent) Is Nothing) Then
                RaiseEvent PERSONAL_DETAILRowDeleted(Me, New PERSONAL_DETAILRowChangeEvent(CType(e.Row,PERSONAL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PERSONAL_DETAILRowDeletingEvent) Is Nothing) Then
                RaiseEvent PERSONAL_DETAILRowDeleting(Me, New PERSONAL_DETAILRowChangeEvent(CType(e.Row,PERSONAL_DETAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePERSONAL_DETAILRow(ByVal row As PERSONAL_DETAILRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PERSONAL_DETAILDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_APPRAISALRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_APPRAISAL As EMP_APPRAISALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_APPRAISAL = CType(Me.Table,EMP_APPRAISALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPID() As String
            Get
                Return CType(Me(Me.tableEMP_APPRAISAL.EMPIDColumn),String)
            End Get
            Set
                Me(Me.tableEMP_APPRAISAL.EMPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tableEMP_APPRAISAL.NAMEColumn),String)
            End Get
            Set
                Me(Me.tableEMP_APPRAISAL.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESIGNATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_APPRAISAL.DESIGNATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESIGNATION' in table 'EMP_APPRAISAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_APPRAISAL.DESIGNATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_APPRAISAL.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT' in table 'EMP_APPRAISAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_APPRAISAL.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APPREREPORT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_APPRAISAL.APPREREPORTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APPREREPORT' in table 'EMP_APPRAISAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_APPRAISAL.APPREREPORTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERSONAL_DETAILRow() As PERSONAL_DETAILRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EMP_APPRAISAL_CON")),PERSONAL_DETAILRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EMP_APPRAISAL_CON"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESIGNATIONNull() As Boolean
            Return Me.IsNull(Me.tableEMP_APPRAISAL.DESIGNATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESIGNATIONNull()
            Me(Me.tableEMP_APPRAISAL.DESIGNATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableEMP_APPRAISAL.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableEMP_APPRAISAL.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPPREREPORTNull() As Boolean
            Return Me.IsNull(Me.tableEMP_APPRAISAL.APPREREPORTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPPREREPORTNull()
            Me(Me.tableEMP_APPRAISAL.APPREREPORTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_ATTENDANCRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_ATTENDANC As EMP_ATTENDANCDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_ATTENDANC = CType(Me.Table,EMP_ATTENDANCDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPID() As String
            Get
                Return CType(Me(Me.tableEMP_ATTENDANC.EMPIDColumn),String)
            End Get
            Set
                Me(Me.tableEMP_ATTENDANC.EMPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tableEMP_ATTENDANC.NAMEColumn),String)
            End Get
            Set
                Me(Me.tableEMP_ATTENDANC.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAT() As Date
            Get
                Return CType(Me(Me.tableEMP_ATTENDANC.DATColumn),Date)
            End Get
            Set
                Me(Me.tableEMP_ATTENDANC.DATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ATTENDANC() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_ATTENDANC.ATTENDANCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTENDANC' in table 'EMP_ATTENDANC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_ATTENDANC.ATTENDANCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OVERTIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEMP_ATTENDANC.OVERTIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVERTIME' in table 'EMP_ATTENDANC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_ATTENDANC.OVERTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERSONAL_DETAILRow() As PERSONAL_DETAILRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK")),PERSONAL_DETAILRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsATTENDANCNull() As Boolean
            Return Me.IsNull(Me.tableEMP_ATTENDANC.ATTENDANCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetATTENDANCNull()
            Me(Me.tableEMP_ATTENDANC.ATTENDANCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOVERTIMENull() As Boolean
            Return Me.IsNull(Me.tableEMP_ATTENDANC.OVERTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOVERTIMENull()
            Me(Me.tableEMP_ATTENDANC.OVERTIMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_RECRUITMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_RECRUITMENT As EMP_RECRUITMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_RECRUITMENT = CType(Me.Table,EMP_RECRUITMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Return CType(Me(Me.tableEMP_RECRUITMENT.DEPTColumn),String)
            End Get
            Set
                Me(Me.tableEMP_RECRUITMENT.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NO_OF_RECRUITMENT() As Double
            Get
                Return CType(Me(Me.tableEMP_RECRUITMENT.NO_OF_RECRUITMENTColumn),Double)
            End Get
            Set
                Me(Me.tableEMP_RECRUITMENT.NO_OF_RECRUITMENTColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_SALRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_SAL As EMP_SALDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_SAL = CType(Me.Table,EMP_SALDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPID() As String
            Get
                Return CType(Me(Me.tableEMP_SAL.EMPIDColumn),String)
            End Get
            Set
                Me(Me.tableEMP_SAL.EMPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tableEMP_SAL.NAMEColumn),String)
            End Get
            Set
                Me(Me.tableEMP_SAL.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BASIC() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEMP_SAL.BASICColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASIC' in table 'EMP_SAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_SAL.BASICColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEMP_SAL.DAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DA' in table 'EMP_SAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_SAL.DAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEMP_SAL.PFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PF' in table 'EMP_SAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_SAL.PFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_SAL.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT' in table 'EMP_SAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_SAL.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POST() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMP_SAL.POSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POST' in table 'EMP_SAL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMP_SAL.POSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOTH() As String
            Get
                Return CType(Me(Me.tableEMP_SAL.MOTHColumn),String)
            End Get
            Set
                Me(Me.tableEMP_SAL.MOTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PERSONAL_DETAILRow() As PERSONAL_DETAILRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EMP_SAL_CON")),PERSONAL_DETAILRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EMP_SAL_CON"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBASICNull() As Boolean
            Return Me.IsNull(Me.tableEMP_SAL.BASICColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBASICNull()
            Me(Me.tableEMP_SAL.BASICColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDANull() As Boolean
            Return Me.IsNull(Me.tableEMP_SAL.DAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDANull()
            Me(Me.tableEMP_SAL.DAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPFNull() As Boolean
            Return Me.IsNull(Me.tableEMP_SAL.PFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPFNull()
            Me(Me.tableEMP_SAL.PFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableEMP_SAL.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableEMP_SAL.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSTNull() As Boolean
            Return Me.IsNull(Me.tableEMP_SAL.POSTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSTNull()
            Me(Me.tableEMP_SAL.POSTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_VACANCIESRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMP_VACANCIES As EMP_VACANCIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMP_VACANCIES = CType(Me.Table,EMP_VACANCIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Return CType(Me(Me.tableEMP_VACANCIES.DEPTColumn),String)
            End Get
            Set
                Me(Me.tableEMP_VACANCIES.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NO_VACC() As Double
            Get
                Return CType(Me(Me.tableEMP_VACANCIES.NO_VACCColumn),Double)
            End Get
            Set
                Me(Me.tableEMP_VACANCIES.NO_VACCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [POSITION]() As String
            Get
                Return CType(Me(Me.tableEMP_VACANCIES.POSITIONColumn),String)
            End Get
            Set
                Me(Me.tableEMP_VACANCIES.POSITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEADLINE() As Date
            Get
                Return CType(Me(Me.tableEMP_VACANCIES.DEADLINEColumn),Date)
            End Get
            Set
                Me(Me.tableEMP_VACANCIES.DEADLINEColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PASSWORDRow
        Inherits Global.System.Data.DataRow
        
        Private tablePASSWORD As PASSWORDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePASSWORD = CType(Me.Table,PASSWORDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USERNAME() As String
            Get
                Return CType(Me(Me.tablePASSWORD.USERNAMEColumn),String)
            End Get
            Set
                Me(Me.tablePASSWORD.USERNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASSWORD() As String
            Get
                Return CType(Me(Me.tablePASSWORD.PASSWORDColumn),String)
            End Get
            Set
                Me(Me.tablePASSWORD.PASSWORDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PERSONAL_DETAILRow
        Inherits Global.System.Data.DataRow
        
        Private tablePERSONAL_DETAIL As PERSONAL_DETAILDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePERSONAL_DETAIL = CType(Me.Table,PERSONAL_DETAILDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPID() As String
            Get
                Return CType(Me(Me.tablePERSONAL_DETAIL.EMPIDColumn),String)
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.EMPIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Return CType(Me(Me.tablePERSONAL_DETAIL.NAMEColumn),String)
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.FNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FNAME' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.FNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [ADDRESS]() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MADD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.MADDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MADD' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.MADDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AGE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.AGEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AGE' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.AGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TELEPHONE() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.TELEPHONEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TELEPHONE' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.TELEPHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.MOBNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBNO' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.MOBNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.DOBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIREDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.HIREDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIREDATE' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.HIREDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEGIANATION() As String
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.DEGIANATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGIANATION' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.DEGIANATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePERSONAL_DETAIL.SALARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALARY' in table 'PERSONAL_DETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePERSONAL_DETAIL.SALARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFNAMENull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.FNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFNAMENull()
            Me(Me.tablePERSONAL_DETAIL.FNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tablePERSONAL_DETAIL.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMADDNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.MADDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMADDNull()
            Me(Me.tablePERSONAL_DETAIL.MADDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAGENull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.AGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAGENull()
            Me(Me.tablePERSONAL_DETAIL.AGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELEPHONENull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.TELEPHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELEPHONENull()
            Me(Me.tablePERSONAL_DETAIL.TELEPHONEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBNONull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.MOBNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBNONull()
            Me(Me.tablePERSONAL_DETAIL.MOBNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOBNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOBNull()
            Me(Me.tablePERSONAL_DETAIL.DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIREDATENull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.HIREDATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHIREDATENull()
            Me(Me.tablePERSONAL_DETAIL.HIREDATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.DEPTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDEPTNull()
            Me(Me.tablePERSONAL_DETAIL.DEPTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDEGIANATIONNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.DEGIANATIONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDEGIANATIONNull()
            Me(Me.tablePERSONAL_DETAIL.DEGIANATIONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSALARYNull() As Boolean
            Return Me.IsNull(Me.tablePERSONAL_DETAIL.SALARYColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSALARYNull()
            Me(Me.tablePERSONAL_DETAIL.SALARYColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetEMP_APPRAISALRows() As EMP_APPRAISALRow()
            If (Me.Table.ChildRelations("EMP_APPRAISAL_CON") Is Nothing) Then
                Return New EMP_APPRAISALRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EMP_APPRAISAL_CON")), EMP_APPRAISALRow())
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetEMP_ATTENDANCRows() As EMP_ATTENDANCRow()
            If (Me.Table.ChildRelations("FK") Is Nothing) Then
                Return New EMP_ATTENDANCRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK")), EMP_ATTENDANCRow())
            End If
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetEMP_SALRows() As EMP_SALRow()
            If (Me.Table.ChildRelations("EMP_SAL_CON") Is Nothing) Then
                Return New EMP_SALRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("EMP_SAL_CON")), EMP_SALRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_APPRAISALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMP_APPRAISALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMP_APPRAISALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMP_APPRAISALRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_ATTENDANCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMP_ATTENDANCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMP_ATTENDANCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMP_ATTENDANCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_RECRUITMENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMP_RECRUITMENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMP_RECRUITMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMP_RECRUITMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_SALRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMP_SALRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMP_SALRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMP_SALRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EMP_VACANCIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EMP_VACANCIESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EMP_VACANCIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EMP_VACANCIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PASSWORDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PASSWORDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PASSWORDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PASSWORDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PERSONAL_DETAILRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PERSONAL_DETAILRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PERSONAL_DETAILRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PERSONAL_DETAILRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
