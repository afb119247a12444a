Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNew1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplicationNew1 As tblApplicationNew1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Sun2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_Sun2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Sun2' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_Sun2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_District() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_District' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Taluka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_TalukaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Taluka' in table 'tblApplicationNew1' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_TalukaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gram() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_GramColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gram' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_GramColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Village() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_VillageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Village' in table 'tblApplicationNew1' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_VillageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_SrNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_SrNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_SrNo' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_SrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PropertyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_PropertyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PropertyNo' in table 'tblApplicationNew1' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_PropertyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Name' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_RoadName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_RoadNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_RoadName' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_RoadNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_BhogwatdarName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_BhogwatdarNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_BhogwatdarName' in table 'tblApplicationNew1' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_BhogwatdarNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_CTSurveyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_CTSurveyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_CTSurveyNo' in table 'tblApplicationNew1' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_CTSurveyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionYear' in table 'tblApplicationNew1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionTotalYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionTotalYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionTotalYear' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionTotalYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionArea1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionArea1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionArea1' in table 'tblApplicationNew1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionArea1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionArea2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionArea2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionArea2' in table 'tblApplicationNew1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionArea2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1' in table 'tblApplicationNew1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Side1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType1Side1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Side1' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType1Side1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Side2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType1Side2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Side2' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType1Side2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType1Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType1TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType1Type' in table 'tblApplicationNew1"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType1TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2' in table 'tblApplicationNew1' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Side1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType2Side1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Side1' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType2Side1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Side2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType2Side2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Side2' in table 'tblApplicationNew"& _ 
                            "1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType2Side2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_ConstructionType2Type() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_ConstructionType2TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_ConstructionType2Type' in table 'tblApplicationNew1"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_ConstructionType2TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtFirstFloorSide1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_txtFirstFloorSide1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtFirstFloorSide1' in table 'tblApplicationNew1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_txtFirstFloorSide1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtFirstFloorSide2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_txtFirstFloorSide2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtFirstFloorSide2' in table 'tblApplicationNew1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_txtFirstFloorSide2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtSecondFloorSide1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_txtSecondFloorSide1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtSecondFloorSide1' in table 'tblApplicationNew1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_txtSecondFloorSide1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_txtSecondFloorSide2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_txtSecondFloorSide2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_txtSecondFloorSide2' in table 'tblApplicationNew1' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_txtSecondFloorSide2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WaterConnection() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_WaterConnectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WaterConnection' in table 'tblApplicationNew1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_WaterConnectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Latrin() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_LatrinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Latrin' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_LatrinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Udyog() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_UdyogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Udyog' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_UdyogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Vyavsay() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_VyavsayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Vyavsay' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_VyavsayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_NoTax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_NoTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_NoTax' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_NoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gharkul() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_GharkulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gharkul' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_GharkulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gotha() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_GothaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gotha' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_GothaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_LastUpdateDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_LastUpdateDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_LastUpdateDate' in table 'tblApplicationNew1' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_LastUpdateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew1.App_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_1' in table 'tblApplicationNew1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew1.App_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
