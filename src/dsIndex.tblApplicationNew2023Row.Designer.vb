Partial Public Class dsIndex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblApplicationNew2023Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblApplicationNew2023 As tblApplicationNew2023DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblApplicationNew2023 = CType(Me.Table,tblApplicationNew2023DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ID As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Sun1 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_Sun1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Sun1' in table 'tblApplicationNew2023' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_Sun1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Sun2 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_Sun2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Sun2' in table 'tblApplicationNew2023' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_Sun2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_SrNo As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_SrNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_SrNo' in table 'tblApplicationNew2023' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_SrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_PropertyNo As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_PropertyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_PropertyNo' in table 'tblApplicationNew2023' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_PropertyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Name As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Name' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_WifeName As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_WifeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_WifeName' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_WifeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_RoadName As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_RoadNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_RoadName' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_RoadNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Bhogwatdar As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_BhogwatdarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Bhogwatdar' in table 'tblApplicationNew2023' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_BhogwatdarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_CTSurveyNo As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_CTSurveyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_CTSurveyNo' in table 'tblApplicationNew2023' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_CTSurveyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Latrin As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_LatrinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Latrin' in table 'tblApplicationNew2023' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_LatrinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Gharkul As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_GharkulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Gharkul' in table 'tblApplicationNew2023' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_GharkulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_7 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_7' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_8 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_8' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_9_Total As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_9_TotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_9_Total' in table 'tblApplicationNew2023' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_9_TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total1 As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_10_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total1' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_10_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_10_total2 As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_10_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_10_total2' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_10_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_11 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_11' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total1 As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_12_total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total1' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_12_total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_12_total2 As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_12_total2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_12_total2' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_12_total2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_13 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_13' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_14 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_14' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_15 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_15' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_16 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_16' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_17_Total1 As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_17_Total1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_17_Total1' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_17_Total1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_18 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_18' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_19 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_19' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_20 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_20' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_SafaiKar As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_SafaiKarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_SafaiKar' in table 'tblApplicationNew2023' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_SafaiKarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_LatrinKar As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_LatrinKarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_LatrinKar' in table 'tblApplicationNew2023' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_LatrinKarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_21 As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_21' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_Shera As String
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_SheraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_Shera' in table 'tblApplicationNew2023' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_SheraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property App_QRCode As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabletblApplicationNew2023.App_QRCodeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'App_QRCode' in table 'tblApplicationNew2023' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletblApplicationNew2023.App_QRCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
