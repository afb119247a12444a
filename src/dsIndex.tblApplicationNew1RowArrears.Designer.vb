Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNew1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21_Total1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_21_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21_Total1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_21_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21_Total2() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_21_Total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21_Total2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_21_Total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_IsDeleted() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_IsDeletedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_IsDeleted' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_IsDeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionYear1' in table 'tblApplicationNew1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionYear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionTotalYear1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionTotalYear1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionTotalYear1' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionTotalYear1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WifeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_WifeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WifeName' in table 'tblApplicationNew1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_WifeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PendingTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingTax' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PendingTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingGharpatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PendingGharpattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingGharpatti' in table 'tblApplicationNew1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PendingGharpattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalGharpatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TotalGharpattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalGharpatti' in table 'tblApplicationNew1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TotalGharpattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingDiwabatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PendingDiwabattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingDiwabatti' in table 'tblApplicationNew1' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PendingDiwabattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalDiwabatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TotalDiwabattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalDiwabatti' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TotalDiwabattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingHelthTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PendingHelthTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingHelthTax' in table 'tblApplicationNew1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PendingHelthTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalHelthTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TotalHelthTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalHelthTax' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TotalHelthTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingPanipatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PendingPanipattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingPanipatti' in table 'tblApplicationNew1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PendingPanipattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalPanipatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TotalPanipattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalPanipatti' in table 'tblApplicationNew1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TotalPanipattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalGrossTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TotalGrossTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalGrossTax' in table 'tblApplicationNew1' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TotalGrossTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_Chatrusima1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima1' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_Chatrusima1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_Chatrusima2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima2' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_Chatrusima2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_Chatrusima3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima3' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_Chatrusima3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_Chatrusima4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima4' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_Chatrusima4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_shera() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_sheraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_shera' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_sheraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Nivasi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_NivasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Nivasi' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_NivasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Vanijya() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_VanijyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Vanijya' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_VanijyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Audyogik() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_AudyogikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Audyogik' in table 'tblApplicationNew1' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_AudyogikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WaterTaxIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_WaterTaxIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WaterTaxIndex' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_WaterTaxIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_NoticeFees() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_NoticeFeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_NoticeFees' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_NoticeFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WarrantFees() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_WarrantFeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WarrantFees' in table 'tblApplicationNew1' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_WarrantFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn4' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn3' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn5' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn6' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn7' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DataColumn8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.DataColumn8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn8' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.DataColumn8Column) = value
            End Set
        End Property
        
    End Class
    
End Class
