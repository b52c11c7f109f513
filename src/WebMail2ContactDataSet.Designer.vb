Option Strict Off
Option Explicit On

Partial Public Class WebMail2ContactDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableFieldMappings As FieldMappingsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FieldMappings() As FieldMappingsDataTable
        Get
            Return Me.tableFieldMappings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WebMail2ContactDataSet = CType(MyBase.Clone,WebMail2ContactDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tableFieldMappings = CType(MyBase.Tables("FieldMappings"),FieldMappingsDataTable)
        If (Not (Me.tableFieldMappings) Is Nothing) Then
            Me.tableFieldMappings.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "WebMail2ContactDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WebMail2ContactDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFieldMappings = New FieldMappingsDataTable()
        MyBase.Tables.Add(Me.tableFieldMappings)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFieldMappings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FieldMappingsRowChangeEventHandler(ByVal sender As Object, ByVal e As FieldMappingsRowChangeEvent)
    
    Partial Public Class FieldMappingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FieldMappingsRow)
        
        Private columnProfileName As Global.System.Data.DataColumn
        
        Private columnSubject As Global.System.Data.DataColumn
        
        Private columnSubjectAttrib As Global.System.Data.DataColumn
        
        Private columnToEmail As Global.System.Data.DataColumn
        
        Private columnToEmailAttrib As Global.System.Data.DataColumn
        
        Private columnToEmailName As Global.System.Data.DataColumn
        
        Private columnToEmailNameAttrib As Global.System.Data.DataColumn
        
        Private columnFromEmail As Global.System.Data.DataColumn
        
        Private columnFromEmailAttrib As Global.System.Data.DataColumn
        
        Private columnFromEmailName As Global.System.Data.DataColumn
        
        Private columnFromEmailNameAttrib As Global.System.Data.DataColumn
        
        Private columnFilterBody As Global.System.Data.DataColumn
        
        Private columnFilterBodyAttrib As Global.System.Data.DataColumn
        
        Private columnContactFolderName As Global.System.Data.DataColumn
        
        Private columnContactFolderEntryID As Global.System.Data.DataColumn
        
        Private columnContactFolderStoreID As Global.System.Data.DataColumn
        
        Private columneMailFolderName As Global.System.Data.DataColumn
        
        Private columneMailFolderEntryID As Global.System.Data.DataColumn
        
        Private columneMailFolderStoreID As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnNameAttrib As Global.System.Data.DataColumn
        
        Private columneMail As Global.System.Data.DataColumn
        
        Private columneMailAttrib As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress1Attrib As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnAddress2Attrib As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnCityAttrib As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnStateAttrib As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnZipAttrib As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnPhoneAttrib As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnCommentsAttrib As Global.System.Data.DataColumn
        
        Private columnUserFieldName1 As Global.System.Data.DataColumn
        
        Private columnUserFieldName2 As Global.System.Data.DataColumn
        
        Private columnUserFieldName3 As Global.System.Data.DataColumn
        
        Private columnUserFieldName4 As Global.System.Data.DataColumn
        
        Private columnUserFieldName5 As Global.System.Data.DataColumn
        
        Private columnUserFieldName6 As Global.System.Data.DataColumn
        
        Private columnUserFieldName7 As Global.System.Data.DataColumn
        
        Private columnUserFieldName8 As Global.System.Data.DataColumn
        
        Private columnUserFieldName9 As Global.System.Data.DataColumn
        
        Private columnUserFieldName0 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9Attrib As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0 As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0Attrib As Global.System.Data.DataColumn
        
        Private columnUseSenderEmail As Global.System.Data.DataColumn
        
        Private columnNameEOSText As Global.System.Data.DataColumn
        
        Private columneMailAttribEOSText As Global.System.Data.DataColumn
        
        Private columnAddress1EOSText As Global.System.Data.DataColumn
        
        Private columnAddress2EOSText As Global.System.Data.DataColumn
        
        Private columnCityEOSText As Global.System.Data.DataColumn
        
        Private columnStateEOSText As Global.System.Data.DataColumn
        
        Private columnZipEOSText As Global.System.Data.DataColumn
        
        Private columnPhoneEOSText As Global.System.Data.DataColumn
        
        Private columnCommentsEOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap1EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap2EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap3EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap4EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap5EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap6EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap7EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap8EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap9EOSText As Global.System.Data.DataColumn
        
        Private columnUserFieldOutlookMap0EOSText As Global.System.Data.DataColumn
        
        Private columnSubjectMappedTo As Global.System.Data.DataColumn
        
        Private columnLName As Global.System.Data.DataColumn
        
        Private columnLNameAttrib As Global.System.Data.DataColumn
        
        Private columnLNameEOSText As Global.System.Data.DataColumn
        
        Private columnSplitName As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnSMS As Global.System.Data.DataColumn
        
        Private columnNoticeEmail As Global.System.Data.DataColumn
        
        Private columnAttachVCard As Global.System.Data.DataColumn
        
        Private columnActiveProfile As Global.System.Data.DataColumn
        
        Private columnAddressType As Global.System.Data.DataColumn
        
        Private columnMessageClass As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FieldMappings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubjectAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToEmailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ToEmailNameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToEmailNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FromEmailNameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromEmailNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilterBodyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBody
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilterBodyAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFilterBodyAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactFolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactFolderEntryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderEntryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactFolderStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactFolderStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailFolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailFolderEntryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderEntryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailFolderStoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailFolderStoreID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address1AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address2AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentsAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldName0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldName0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap1AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap2AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap3AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap4AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap5AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap6AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap7AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap8AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap9AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap0AttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0Attrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UseSenderEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUseSenderEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property eMailAttribEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneMailAttribEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address1EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Address2EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CityEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZipEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentsEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentsEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap1EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap1EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap2EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap2EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap3EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap3EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap4EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap4EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap5EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap5EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap6EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap6EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap7EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap7EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap8EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap8EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap9EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap9EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserFieldOutlookMap0EOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserFieldOutlookMap0EOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubjectMappedToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubjectMappedTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LNameAttribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNameAttrib
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LNameEOSTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNameEOSText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SplitNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSplitName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoticeEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoticeEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AttachVCardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttachVCard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActiveProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActiveProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddressTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageClass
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FieldMappingsRow
            Get
                Return CType(Me.Rows(index),FieldMappingsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldMappingsRowChanging As FieldMappingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldMappingsRowChanged As FieldMappingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldMappingsRowDeleting As FieldMappingsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FieldMappingsRowDeleted As FieldMappingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddFieldMappingsRow(ByVal ProfileName As String, ByVal Subject As String, ByVal SubjectAttrib As String, ByVal ToEmail As String, ByVal ToEmailAttrib As String, ByVal ToEmailName As String, ByVal ToEmailNameAttrib As String, ByVal FromEmail As String, ByVal FromEmailAttrib As String, ByVal FromEmailName As String, ByVal FromEmailNameAttrib As String, ByVal FilterBody As String, ByVal FilterBodyAttrib As String, ByVal ContactFolderName As String, ByVal ContactFolderEntryID As String, ByVal ContactFolderStoreID As String, ByVal eMailFolderName As String, ByVal eMailFolderEntryID As String, ByVal eMailFolderStoreID As String, ByVal Name As String, ByVal NameAttrib As String, ByVal eMail As String, ByVal eMailAttrib As String, ByVal Address1 As String, ByVal Address1Attrib As String, ByVal Address2 As String, ByVal Address2Attrib As String, ByVal City As String, ByVal CityAttrib As String, ByVal State As String, ByVal StateAttrib As String, ByVal Zip As String, ByVal ZipAttrib As String, ByVal Phone As String, ByVal PhoneAttrib As String, ByVal Comments As String, ByVal CommentsAttrib As String, ByVal UserFieldName1 As String, ByVal UserFieldName2 As String, ByVal UserFieldName3 As String, ByVal UserFieldName4 As String, ByVal UserFieldName5 As String, ByVal UserFieldName6 As String, ByVal UserFieldName7 As String, ByVal UserFieldName8 As String, ByVal UserFieldName9 As String, ByVal UserFieldName0 As String, ByVal UserFieldOutlookMap1 As String, ByVal UserFieldOutlookMap1Attrib As String, ByVal UserFieldOutlookMap2 As String, ByVal UserFieldOutlookMap2Attrib As String, ByVal UserFieldOutlookMap3 As String, ByVal UserFieldOutlookMap3Attrib As String, ByVal UserFieldOutlookMap4 As String, ByVal UserFieldOutlookMap4Attrib As String, ByVal UserFieldOutlookMap5 As String, ByVal UserFieldOutlookMap5Attrib As String, ByVal UserFieldOutlookMap6 As String, ByVal UserFieldOutlookMap6Attrib As String, ByVal UserFieldOutlookMap7 As String, ByVal UserFieldOutlookMap7Attrib As String, ByVal UserFieldOutlookMap8 As String, ByVal UserFieldOutlookMap8Attrib As String, ByVal UserFieldOutlookMap9 As String, ByVal UserFieldOutlookMap9Attrib As String, ByVal UserFieldOutlookMap0 As String, ByVal UserFieldOutlookMap0Attrib As String, ByVal UseSenderEmail As Boolean, ByVal NameEOSText As String, ByVal eMailAttribEOSText As String, ByVal Address1EOSText As String, ByVal Address2EOSText As String, ByVal CityEOSText As String, ByVal StateEOSText As String, ByVal ZipEOSText As String, ByVal PhoneEOSText As String, ByVal CommentsEOSText As String, ByVal UserFieldOutlookMap1EOSText As String, ByVal UserFieldOutlookMap2EOSText As String, ByVal UserFieldOutlookMap3EOSText As String, ByVal UserFieldOutlookMap4EOSText As String, ByVal UserFieldOutlookMap5EOSText As String, ByVal UserFieldOutlookMap6EOSText As String, ByVal UserFieldOutlookMap7EOSText As String, ByVal UserFieldOutlookMap8EOSText As String, ByVal UserFieldOutlookMap9EOSText As String, ByVal UserFieldOutlookMap0EOSText As String, ByVal SubjectMappedTo As String, ByVal LName As String, ByVal LNameAttrib As String, ByVal LNameEOSText As String, ByVal SplitName As Boolean, ByVal Category As String, ByVal SMS As Boolean, ByVal NoticeEmail As String, ByVal AttachVCard As Boolean, ByVal ActiveProfile As Boolean, ByVal AddressType As String, ByVal MessageClass As String) As FieldMappingsRow
            Dim rowFieldMappingsRow As FieldMappingsRow = CType(Me.NewRow,FieldMappingsRow)
            Dim columnValuesArray() As Object = New Object() {ProfileName, Subject, SubjectAttrib, ToEmail, ToEmailAttrib, ToEmailName, ToEmailNameAttrib, FromEmail, FromEmailAttrib, FromEmailName, FromEmailNameAttrib, FilterBody, FilterBodyAttrib, ContactFolderName, ContactFolderEntryID, ContactFolderStoreID, eMailFolderName, eMailFolderEntryID, eMailFolderStoreID, Name, NameAttrib, eMail, eMailAttrib, Address1, Address1Attrib, Address2, Address2Attrib, City, CityAttrib, State, StateAttrib, Zip, ZipAttrib, Phone, PhoneAttrib, Comments, CommentsAttrib, UserFieldName1, UserFieldName2, UserFieldName3, UserFieldName4, UserFieldName5, UserFieldName6, UserFieldName7, UserFieldName8, UserFieldName9, UserFieldName0, UserFieldOutlookMap1, UserFieldOutlookMap1Attrib, UserFieldOutlookMap2, UserFieldOutlookMap2Attrib, UserFieldOutlookMap3, UserFieldOutlookMap3Attrib, UserFieldOutlookMap4, UserFieldOutlookMap4Attrib, UserFieldOutlookMap5, UserFieldOutlookMap5Attrib, UserFieldOutlookMap6, UserFieldOutlookMap6Attrib, UserFieldOutlookMap7, UserFieldOutlookMap7Attrib, UserFieldOutlookMap8, UserFieldOutlookMap8Attrib, UserFieldOutlookMap9, UserFieldOutlookMap9Attrib, UserFieldOutlookMap0, UserFieldOutlookMap0Attrib, UseSenderEmail, NameEOSText, eMailAttribEOSText, Address1EOSText, Address2EOSText, CityEOSText, StateEOSText, ZipEOSText, PhoneEOSText, CommentsEOSText, UserFieldOutlookMap1EOSText, UserFieldOutlookMap2EOSText, UserFieldOutlookMap3EOSText, UserFieldOutlookMap4EOSText, UserFieldOutlookMap5EOSText, UserFieldOutlookMap6EOSText, UserFieldOutlookMap7EOSText, UserFieldOutlookMap8EOSText, UserFieldOutlookMap9EOSText, UserFieldOutlookMap0EOSText, SubjectMappedTo, LName, LNameAttrib, LNameEOSText, SplitName, Category, SMS, NoticeEmail, AttachVCard, ActiveProfile, AddressType, MessageClass}
            rowFieldMappingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFieldMappingsRow)
            Return rowFieldMappingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByProfileName(ByVal ProfileName As String) As FieldMappingsRow
            Return CType(Me.Rows.Find(New Object() {ProfileName}),FieldMappingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FieldMappingsDataTable = CType(MyBase.Clone,FieldMappingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FieldMappingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnProfileName = MyBase.Columns("ProfileName")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnSubjectAttrib = MyBase.Columns("SubjectAttrib")
            Me.columnToEmail = MyBase.Columns("ToEmail")
            Me.columnToEmailAttrib = MyBase.Columns("ToEmailAttrib")
            Me.columnToEmailName = MyBase.Columns("ToEmailName")
            Me.columnToEmailNameAttrib = MyBase.Columns("ToEmailNameAttrib")
            Me.columnFromEmail = MyBase.Columns("FromEmail")
            Me.columnFromEmailAttrib = MyBase.Columns("FromEmailAttrib")
            Me.columnFromEmailName = MyBase.Columns("FromEmailName")
            Me.columnFromEmailNameAttrib = MyBase.Columns("FromEmailNameAttrib")
            Me.columnFilterBody = MyBase.Columns("FilterBody")
            Me.columnFilterBodyAttrib = MyBase.Columns("FilterBodyAttrib")
            Me.columnContactFolderName = MyBase.Columns("ContactFolderName")
            Me.columnContactFolderEntryID = MyBase.Columns("ContactFolderEntryID")
            Me.columnContactFolderStoreID = MyBase.Columns("ContactFolderStoreID")
            Me.columneMailFolderName = MyBase.Columns("eMailFolderName")
            Me.columneMailFolderEntryID = MyBase.Columns("eMailFolderEntryID")
            Me.columneMailFolderStoreID = MyBase.Columns("eMailFolderStoreID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnNameAttrib = MyBase.Columns("NameAttrib")
            Me.columneMail = MyBase.Columns("eMail")
            Me.columneMailAttrib = MyBase.Columns("eMailAttrib")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress1Attrib = MyBase.Columns("Address1Attrib")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddress2Attrib = MyBase.Columns("Address2Attrib")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCityAttrib = MyBase.Columns("CityAttrib")
            Me.columnState = MyBase.Columns("State")
            Me.columnStateAttrib = MyBase.Columns("StateAttrib")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnZipAttrib = MyBase.Columns("ZipAttrib")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnPhoneAttrib = MyBase.Columns("PhoneAttrib")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnCommentsAttrib = MyBase.Columns("CommentsAttrib")
            Me.columnUserFieldName1 = MyBase.Columns("UserFieldName1")
            Me.columnUserFieldName2 = MyBase.Columns("UserFieldName2")
            Me.columnUserFieldName3 = MyBase.Columns("UserFieldName3")
            Me.columnUserFieldName4 = MyBase.Columns("UserFieldName4")
            Me.columnUserFieldName5 = MyBase.Columns("UserFieldName5")
            Me.columnUserFieldName6 = MyBase.Columns("UserFieldName6")
            Me.columnUserFieldName7 = MyBase.Columns("UserFieldName7")
            Me.columnUserFieldName8 = MyBase.Columns("UserFieldName8")
            Me.columnUserFieldName9 = MyBase.Columns("UserFieldName9")
            Me.columnUserFieldName0 = MyBase.Columns("UserFieldName0")
            Me.columnUserFieldOutlookMap1 = MyBase.Columns("UserFieldOutlookMap1")
            Me.columnUserFieldOutlookMap1Attrib = MyBase.Columns("UserFieldOutlookMap1Attrib")
            Me.columnUserFieldOutlookMap2 = MyBase.Columns("UserFieldOutlookMap2")
            Me.columnUserFieldOutlookMap2Attrib = MyBase.Columns("UserFieldOutlookMap2Attrib")
            Me.columnUserFieldOutlookMap3 = MyBase.Columns("UserFieldOutlookMap3")
            Me.columnUserFieldOutlookMap3Attrib = MyBase.Columns("UserFieldOutlookMap3Attrib")
            Me.columnUserFieldOutlookMap4 = MyBase.Columns("UserFieldOutlookMap4")
            Me.columnUserFieldOutlookMap4Attrib = MyBase.Columns("UserFieldOutlookMap4Attrib")
            Me.columnUserFieldOutlookMap5 = MyBase.Columns("UserFieldOutlookMap5")
            Me.columnUserFieldOutlookMap5Attrib = MyBase.Columns("UserFieldOutlookMap5Attrib")
            Me.columnUserFieldOutlookMap6 = MyBase.Columns("UserFieldOutlookMap6")
            Me.columnUserFieldOutlookMap6Attrib = MyBase.Columns("UserFieldOutlookMap6Attrib")
            Me.columnUserFieldOutlookMap7 = MyBase.Columns("UserFieldOutlookMap7")
            Me.columnUserFieldOutlookMap7Attrib = MyBase.Columns("UserFieldOutlookMap7Attrib")
            Me.columnUserFieldOutlookMap8 = MyBase.Columns("UserFieldOutlookMap8")
            Me.columnUserFieldOutlookMap8Attrib = MyBase.Columns("UserFieldOutlookMap8Attrib")
            Me.columnUserFieldOutlookMap9 = MyBase.Columns("UserFieldOutlookMap9")
            Me.columnUserFieldOutlookMap9Attrib = MyBase.Columns("UserFieldOutlookMap9Attrib")
            Me.columnUserFieldOutlookMap0 = MyBase.Columns("UserFieldOutlookMap0")
            Me.columnUserFieldOutlookMap0Attrib = MyBase.Columns("UserFieldOutlookMap0Attrib")
            Me.columnUseSenderEmail = MyBase.Columns("UseSenderEmail")
            Me.columnNameEOSText = MyBase.Columns("NameEOSText")
            Me.columneMailAttribEOSText = MyBase.Columns("eMailAttribEOSText")
            Me.columnAddress1EOSText = MyBase.Columns("Address1EOSText")
            Me.columnAddress2EOSText = MyBase.Columns("Address2EOSText")
            Me.columnCityEOSText = MyBase.Columns("CityEOSText")
            Me.columnStateEOSText = MyBase.Columns("StateEOSText")
            Me.columnZipEOSText = MyBase.Columns("ZipEOSText")
            Me.columnPhoneEOSText = MyBase.Columns("PhoneEOSText")
            Me.columnCommentsEOSText = MyBase.Columns("CommentsEOSText")
            Me.columnUserFieldOutlookMap1EOSText = MyBase.Columns("UserFieldOutlookMap1EOSText")
            Me.columnUserFieldOutlookMap2EOSText = MyBase.Columns("UserFieldOutlookMap2EOSText")
            Me.columnUserFieldOutlookMap3EOSText = MyBase.Columns("UserFieldOutlookMap3EOSText")
            Me.columnUserFieldOutlookMap4EOSText = MyBase.Columns("UserFieldOutlookMap4EOSText")
            Me.columnUserFieldOutlookMap5EOSText = MyBase.Columns("UserFieldOutlookMap5EOSText")
            Me.columnUserFieldOutlookMap6EOSText = MyBase.Columns("UserFieldOutlookMap6EOSText")
            Me.columnUserFieldOutlookMap7EOSText = MyBase.Columns("UserFieldOutlookMap7EOSText")
            Me.columnUserFieldOutlookMap8EOSText = MyBase.Columns("UserFieldOutlookMap8EOSText")
            Me.columnUserFieldOutlookMap9EOSText = MyBase.Columns("UserFieldOutlookMap9EOSText")
            Me.columnUserFieldOutlookMap0EOSText = MyBase.Columns("UserFieldOutlookMap0EOSText")
            Me.columnSubjectMappedTo = MyBase.Columns("SubjectMappedTo")
            Me.columnLName = MyBase.Columns("LName")
            Me.columnLNameAttrib = MyBase.Columns("LNameAttrib")
            Me.columnLNameEOSText = MyBase.Columns("LNameEOSText")
            Me.columnSplitName = MyBase.Columns("SplitName")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnSMS = MyBase.Columns("SMS")
            Me.columnNoticeEmail = MyBase.Columns("NoticeEmail")
            Me.columnAttachVCard = MyBase.Columns("AttachVCard")
            Me.columnActiveProfile = MyBase.Columns("ActiveProfile")
            Me.columnAddressType = MyBase.Columns("AddressType")
            Me.columnMessageClass = MyBase.Columns("MessageClass")
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class FieldMappingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FieldMappingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As FieldMappingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As FieldMappingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
