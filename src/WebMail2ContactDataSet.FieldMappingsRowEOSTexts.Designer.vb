Option Strict Off
Option Explicit On

Partial Public Class WebMail2ContactDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FieldMappingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property eMailAttribEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.eMailAttribEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eMailAttribEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.eMailAttribEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address1EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address1EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1EOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address1EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Address2EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.Address2EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2EOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.Address2EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CityEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CityEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CityEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StateEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.StateEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.StateEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZipEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ZipEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ZipEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommentsEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentsEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap1EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1EOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap2EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap3EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap4EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap5EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap6EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap7EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap8EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap9EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap0EOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0EOSText' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0EOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubjectMappedTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SubjectMappedToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubjectMappedTo' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SubjectMappedToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LName() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.LNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.LNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNameAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.LNameAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNameAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.LNameAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNameEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.LNameEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNameEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.LNameEOSTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SplitName() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SplitNameColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SplitName' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SplitNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.SMSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMS' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.SMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoticeEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.NoticeEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoticeEmail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.NoticeEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AttachVCard() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.AttachVCardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AttachVCard' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.AttachVCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActiveProfile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.ActiveProfileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActiveProfile' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.ActiveProfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AddressType() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.AddressTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressType' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.AddressTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessageClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.MessageClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MessageClass' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.MessageClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.SubjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectNull()
            Me(Me.tableFieldMappings.SubjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSubjectAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.SubjectAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSubjectAttribNull()
            Me(Me.tableFieldMappings.SubjectAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToEmailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToEmailNull()
            Me(Me.tableFieldMappings.ToEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToEmailAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToEmailAttribNull()
            Me(Me.tableFieldMappings.ToEmailAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToEmailNameNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToEmailNameNull()
            Me(Me.tableFieldMappings.ToEmailNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToEmailNameAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.ToEmailNameAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToEmailNameAttribNull()
            Me(Me.tableFieldMappings.ToEmailNameAttribColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromEmailNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromEmailNull()
            Me(Me.tableFieldMappings.FromEmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFromEmailAttribNull() As Boolean
            Return Me.IsNull(Me.tableFieldMappings.FromEmailAttribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFromEmailAttribNull()
            Me(Me.tableFieldMappings.FromEmailAttribColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
