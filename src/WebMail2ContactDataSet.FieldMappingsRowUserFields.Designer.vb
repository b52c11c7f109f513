Option Strict Off
Option Explicit On

Partial Public Class WebMail2ContactDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FieldMappingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhoneAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.PhoneAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.PhoneAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comments' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CommentsAttrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.CommentsAttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentsAttrib' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.CommentsAttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName1' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName2' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName3' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName4' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName5' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName6' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName7' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName8' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName9' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldName0() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldName0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldName0' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldName0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap1Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap1Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap1AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap2Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap2Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap2AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap3Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap3Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap3AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap4Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap4Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap4AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap5Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap5Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap5AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap6Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap6Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap6AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap7Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap7Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap7AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap8Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap8Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap8AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap9() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap9Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap9Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap9AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap0() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UserFieldOutlookMap0Attrib() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserFieldOutlookMap0Attrib' in table 'FieldMappings' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UserFieldOutlookMap0AttribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UseSenderEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.UseSenderEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UseSenderEmail' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.UseSenderEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NameEOSText() As String
            Get
                Try 
                    Return CType(Me(Me.tableFieldMappings.NameEOSTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameEOSText' in table 'FieldMappings' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFieldMappings.NameEOSTextColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
