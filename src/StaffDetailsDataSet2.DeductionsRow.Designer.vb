Partial Public Class StaffDetailsDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DeductionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GpfAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.GpfAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GpfAmt' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.GpfAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FbsAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.FbsAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FbsAmt' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.FbsAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HbaAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.HbaAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HbaAmt' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.HbaAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GpfTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.GpfTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GpfTotal' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.GpfTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo1' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo2' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo3' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo4' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo5' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo6' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliNo7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliNo7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliNo7' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliNo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt1' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt2' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt3' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt4' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt5' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt6' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliAmt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliAmt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliAmt7' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliAmt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GisNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.GisNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GisNo' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.GisNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GisAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.GisAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GisAmt' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.GisAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SliTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.SliTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SliTotal' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.SliTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo1' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo2' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo3' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo4' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo5' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo6' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo7' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo8' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo9' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicNo10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicNo10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicNo10' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicNo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt1' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt2' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt3' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt4' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt5' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt6' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt7' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LicAmt8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeductions.LicAmt8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicAmt8' in table 'Deductions' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeductions.LicAmt8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
