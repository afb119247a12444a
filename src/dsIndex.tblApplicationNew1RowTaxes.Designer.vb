Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblApplicationNew1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_3' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_4' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_5' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_6' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_7' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_8' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9_Total() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_9_TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9_Total' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_9_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_10_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_10_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_10_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_10_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_11_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_11_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_11_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_11_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_12_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_12_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_12_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_12_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_13' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_14() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_14' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_15_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15_Total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_15_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_15_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15_Total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_15_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_16_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_16_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_16_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_16_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_17_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17_Total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_17_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_17_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17_Total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_17_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_18_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18_Total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_18_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_18_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18_Total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_18_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_19_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_19_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_19_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_19_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20_total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_20_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20_total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_20_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20_total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_20_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20_total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_20_total2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
