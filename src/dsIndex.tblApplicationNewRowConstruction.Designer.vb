Option Strict Off
Option Explicit On

Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNewRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplicationNew As tblApplicationNewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Name' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_RoadName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_RoadNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_RoadName' in table 'tblApplicationNew' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_RoadNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_BhogwatdarName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_BhogwatdarNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_BhogwatdarName' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_BhogwatdarNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_CTSurveyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_CTSurveyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_CTSurveyNo' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_CTSurveyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionYear' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionTotalYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionTotalYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionTotalYear' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionTotalYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionArea1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionArea1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionArea1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionArea1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionArea2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionArea2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionArea2' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionArea2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Side1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType1Side1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Side1' in table 'tblApplicationNew' is DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType1Side1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Side2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType1Side2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Side2' in table 'tblApplicationNew' is DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType1Side2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType1TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Type' in table 'tblApplicationNew' is DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType1TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Side1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType2Side1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Side1' in table 'tblApplicationNew' is DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType2Side1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Side2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType2Side2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Side2' in table 'tblApplicationNew' is DBNul"& _ 
                            "l.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType2Side2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_ConstructionType2TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Type' in table 'tblApplicationNew' is DBNull"& _ 
                            ".",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_ConstructionType2TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtFirstFloorSide1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_txtFirstFloorSide1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtFirstFloorSide1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_txtFirstFloorSide1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtFirstFloorSide2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_txtFirstFloorSide2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtFirstFloorSide2' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_txtFirstFloorSide2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtSecondFloorSide1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_txtSecondFloorSide1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtSecondFloorSide1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_txtSecondFloorSide1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtSecondFloorSide2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_txtSecondFloorSide2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtSecondFloorSide2' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_txtSecondFloorSide2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WaterConnection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_WaterConnectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WaterConnection' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_WaterConnectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Latrin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_LatrinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Latrin' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_LatrinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Udyog() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_UdyogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Udyog' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_UdyogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Vyavsay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_VyavsayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Vyavsay' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_VyavsayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_NoTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_NoTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_NoTax' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_NoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gharkul() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_GharkulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gharkul' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_GharkulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gotha() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_GothaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gotha' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_GothaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_LastUpdateDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_LastUpdateDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_LastUpdateDate' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_LastUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_1' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_2' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_3' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_4' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_5' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_6' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_7' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_8' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew.App_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9' in table 'tblApplicationNew' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew.App_9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
