Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_9_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9_Total' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_9_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_10_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_10_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_10_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_10_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_11_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_11_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_11_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_11_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_12_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_12_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_12_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_12_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_13' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_14' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_15_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15_Total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_15_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_15_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15_Total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_15_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_16_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_16_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_16_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_16_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_17_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17_Total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_17_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_17_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17_Total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_17_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_18_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18_Total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_18_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_18_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18_Total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_18_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_19_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_19_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_19_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_19_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_20_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20_total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_20_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_20_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20_total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_20_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_21_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21_Total1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_21_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_21_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21_Total2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_21_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_IsDeleted() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_IsDeletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_IsDeleted' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_IsDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionYear1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionYear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionTotalYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionTotalYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionTotalYear1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionTotalYear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WifeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_WifeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WifeName' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_WifeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_PendingTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingTax' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_PendingTaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
