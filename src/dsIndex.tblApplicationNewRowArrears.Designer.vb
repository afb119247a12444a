Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingGharpatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_PendingGharpattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingGharpatti' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_PendingGharpattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalGharpatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalGharpattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalGharpatti' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalGharpattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingDiwabatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_PendingDiwabattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingDiwabatti' in table 'tblApplicationNew' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_PendingDiwabattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalDiwabatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalDiwabattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalDiwabatti' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalDiwabattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingHelthTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_PendingHelthTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingHelthTax' in table 'tblApplicationNew' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_PendingHelthTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalHelthTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalHelthTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalHelthTax' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalHelthTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PendingPanipatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_PendingPanipattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PendingPanipatti' in table 'tblApplicationNew' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_PendingPanipattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalPanipatti() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalPanipattiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalPanipatti' in table 'tblApplicationNew' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalPanipattiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalGrossTax() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalGrossTaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalGrossTax' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalGrossTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_Chatrusima1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima1' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_Chatrusima1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_Chatrusima2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima2' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_Chatrusima2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_Chatrusima3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima3' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_Chatrusima3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Chatrusima4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_Chatrusima4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Chatrusima4' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_Chatrusima4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_shera() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_sheraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_shera' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_sheraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Nivasi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_NivasiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Nivasi' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_NivasiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Vanijya() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_VanijyaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Vanijya' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_VanijyaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Audyogik() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_AudyogikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Audyogik' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_AudyogikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WaterConnectionIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_WaterConnectionIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WaterConnectionIndex' in table 'tblApplicationNew' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_WaterConnectionIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_NoticeFees() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_NoticeFeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_NoticeFees' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_NoticeFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WarrantFees() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_WarrantFeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WarrantFees' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_WarrantFeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TotalArea() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TotalAreaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TotalArea' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TotalAreaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_TaxTotalWoPani() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_TaxTotalWoPaniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_TaxTotalWoPani' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_TaxTotalWoPaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_KhaliJagaRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_KhaliJagaRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_KhaliJagaRate' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_KhaliJagaRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Dand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_DandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Dand' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_DandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_MobileNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_MobileNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_MobileNumber' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_MobileNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_MalakID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_MalakIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_MalakID' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_MalakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_FerSR() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_FerSRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_FerSR' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_FerSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_FerBandhkamPrakar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_FerBandhkamPrakarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_FerBandhkamPrakar' in table 'tblApplicationNew' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_FerBandhkamPrakarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_FerBandhkamLambiRundi() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_FerBandhkamLambiRundiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_FerBandhkamLambiRundi' in table 'tblApplicationNew' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_FerBandhkamLambiRundiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_FerBandhkamLambiRundiSqMtr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_FerBandhkamLambiRundiSqMtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_FerBandhkamLambiRundiSqMtr' in table 'tblApplicationNew' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_FerBandhkamLambiRundiSqMtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_FerBandhkamKshetrafal() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_FerBandhkamKshetrafalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_FerBandhkamKshetrafal' in table 'tblApplicationNew' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_FerBandhkamKshetrafalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_BandhkamKshetrafalSqmtr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_BandhkamKshetrafalSqmtrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_BandhkamKshetrafalSqmtr' in table 'tblApplicationNew' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_BandhkamKshetrafalSqmtrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_BandhkamYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_BandhkamYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_BandhkamYear' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_BandhkamYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AppFerfarID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.AppFerfarIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppFerfarID' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.AppFerfarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AppFerName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.AppFerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppFerName' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.AppFerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AppFerWifeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.AppFerWifeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppFerWifeName' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.AppFerWifeNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
