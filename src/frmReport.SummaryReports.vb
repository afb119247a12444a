' Loads application records into a typed dataset and shows them in this form's report viewer
' through one of fourteen summary layouts, chosen by the number in frm8ARegister.lblRep. The query
' text comes from SqlForDirect or from a label on FrmApplicationFormNew, depending on ReportMode,
' and its single parameter depends on the register mode. Before the data is bound, the routine
' fills the year and tip captions and then sets fonts for each layout. Most object lookups sit in
' empty Try blocks, so a layout that lacks an object is skipped. Optional page margins and a
' rounding parameter are applied last, and then the report is handed to the viewer.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class frmReport
    Inherits Form

    ''' <summary>
    ''' Reads shared state set elsewhere: ReportMode, Namuna8RegisterMode, VarVillage or varGram,
    ''' ISTip, Namuna8Tip, tmpMargin and the default font fields, plus text on frmSplash,
    ''' frm8ARegister and FrmApplicationFormNew.
    ''' </summary>
    Private Sub FillSummeryReport2023()
        Dim ds1 As New dsIndex
        ds1 = New dsIndex
        ' ConnectToDatabase prepares cnn, and the connection is opened only when it is closed, so
        ' one that is already open is reused.
        ConnectToDatabase()
        If cnn.State = ConnectionState.Closed Then
            cnn.Open()
        End If
        Dim strSQL As String = ""
        ' Only the exact text "Summery Report" selects SqlForDirect; any other mode reuses the
        ' query text held on the application form.
        If ReportMode = "Summery Report" Then
            strSQL = SqlForDirect
        Else
            strSQL = FrmApplicationFormNew.lblSql.Text
        End If

        Dim da1 As New OleDbDataAdapter(strSQL, cnn)
        ' OleDb binds parameters by position and ignores their names, so the query must have one
        ' placeholder that takes the village value in mode 0 and the gram value in any other mode.
        If Namuna8RegisterMode = 0 Then
            da1.SelectCommand.Parameters.AddWithValue("@VarVillage", VarVillage)
        Else
            da1.SelectCommand.Parameters.AddWithValue("@VarGram", varGram)
        End If
        ' The table name must match the table the report layouts were built against.
        da1.Fill(ds1, "tblApplicationNew")

        ' Declared as Object, so each layout class is called late-bound. lblRep.Text is a string
        ' that is converted to a number for each comparison; for example, "6" picks
        ' RptSummeryNewReg5Part1.
        Dim RptDoc As Object
        If frm8ARegister.lblRep.Text = 1 Then
            RptDoc = New rptSummeryReport
        ElseIf frm8ARegister.lblRep.Text = 2 Then
            RptDoc = New rptSummeryReport1
        ElseIf frm8ARegister.lblRep.Text = 3 Then
            RptDoc = New RptSummeryNewReg1
        ElseIf frm8ARegister.lblRep.Text = 4 Then
            RptDoc = New RptSummeryNewReg4Part1
        ElseIf frm8ARegister.lblRep.Text = 5 Then
            RptDoc = New RptSummeryNewReg4Part2
        ElseIf frm8ARegister.lblRep.Text = 6 Then
            RptDoc = New RptSummeryNewReg5Part1
        ElseIf frm8ARegister.lblRep.Text = 7 Then
            RptDoc = New RptSummeryNewReg5Part2
        ElseIf frm8ARegister.lblRep.Text = 8 Then
            RptDoc = New RptSummeryNewReg1VisheshPani
        ElseIf frm8ARegister.lblRep.Text = 9 Then
            RptDoc = New rptSummeryReportVisheshPanikar
        ElseIf frm8ARegister.lblRep.Text = 10 Then
            RptDoc = New rptSummeryReport1VisheshPani
        ElseIf frm8ARegister.lblRep.Text = 11 Then
            RptDoc = New rptSummeryReportNandurbar
        ElseIf frm8ARegister.lblRep.Text = 12 Then
            RptDoc = New rptSummeryReportNandurbar1

        ElseIf frm8ARegister.lblRep.Text = 13 Then
            RptDoc = New RptSummeryNewReg6Part1
        ElseIf frm8ARegister.lblRep.Text = 14 Then
            RptDoc = New RptSummeryNewReg6Part2


        End If

        ' DefFontStyle is shared state, so setting it to bold here also affects any code that
        ' reads it after this call.
        DefFontStyle = FontStyle.Bold
        Dim xText As CrystalDecisions.CrystalReports.Engine.TextObject
        ' Sections(4) is the section that holds every object adjusted below. txtSun1 and txtSun2
        ' are looked up without Try, so every layout must contain them.
        xText = RptDoc.ReportDefinition.Sections(4).ReportObjects("txtSun1")
        xText.Text = frmSplash.txtSun1.Text
        xText = RptDoc.ReportDefinition.Sections(4).ReportObjects("txtSun2")
        xText.Text = frmSplash.txtSun2.Text
        Dim xField As CrystalDecisions.CrystalReports.Engine.FieldObject

        Try
            ' Not every layout has txtSunTip, so a failed lookup is ignored; the caption joins the
            ' two year texts from the splash form.
            xText = RptDoc.ReportDefinition.Sections(4).ReportObjects("txtSunTip")
            xText.Text = "करास पात्र असलेल्या इमारती व जमिनी ह्यांची सन " & frmSplash.txtSun1.Text & " ते " & frmSplash.txtSun2.Text & " सालाबाद्दलची आकारणी यादी (असेसमेंट)"
        Catch ex As Exception

        End Try
        ' lblTip is looked up without Try in both branches; when no tip is wanted it gets a single
        ' space instead of keeping its designed text.
        If ISTip = True Then
            xText = RptDoc.ReportDefinition.Sections(4).ReportObjects("lblTip")
            xText.Text = Namuna8Tip
        Else
            xText = RptDoc.ReportDefinition.Sections(4).ReportObjects("lblTip")
            xText.Text = " "
        End If


        ' Layouts 5 and 7 skip this whole block, and layout 5 gets its own fonts further down.
        If Not frm8ARegister.lblRep.Text = 5 And Not frm8ARegister.lblRep.Text = 7 Then
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppName1")
                xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            Catch ex As Exception

            End Try
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppWifeName1")
                xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            Catch ex As Exception

            End Try
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppBhogwatdarName1")
                xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            Catch ex As Exception

            End Try
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppCTSurveyNo1")
                xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            Catch ex As Exception

            End Try
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppPropertyNo1")
                xField.ApplyFont(New Font(DefFont, 8, DefFontStyle))
            Catch ex As Exception

            End Try
            ' Both blocks set AppPropertyNo1 at 8 pt. This one runs last, so when both succeed
            ' DefFontPropNo is the face left on the field.
            Try
                xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppPropertyNo1")
                xField.ApplyFont(New Font(DefFontPropNo, 8, DefFontStyle))
            Catch ex As Exception

            End Try
            Try
                Dim Text_Object As CrystalDecisions.CrystalReports.Engine.TextObject
                Text_Object = RptDoc.ReportDefinition.Sections(4).ReportObjects("txtChatursimaAll")
                Text_Object.ApplyFont(New Font(DefFont, 10, DefFontStyle))
            Catch ex As Exception

            End Try

            ' Layouts 1 and 9 stop after the name fields. Layouts 2 and 10 set Appshera1 and
            ' Text17 without Try, so those objects must exist in them.
            If Not frm8ARegister.lblRep.Text = 1 And Not frm8ARegister.lblRep.Text = 9 Then
                If frm8ARegister.lblRep.Text = 2 Or frm8ARegister.lblRep.Text = 10 Then
                    xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("Appshera1")
                    xField.ApplyFont(New Font(DefFont, 7, FontStyle.Regular))
                    Dim Text_Object As CrystalDecisions.CrystalReports.Engine.TextObject
                    Text_Object = RptDoc.ReportDefinition.Sections(4).ReportObjects("Text17")
                    Text_Object.ApplyFont(New Font(DefFont, 10, DefFontStyle))
                Else
                    ' Layouts 4 and 6 skip the boundary fields. The rest (3, 8, 11, 12, 13 and 14)
                    ' get them, with AppChatrusima41 at 7 pt regular and Appshera1 at 8 pt regular
                    ' instead of the default font.
                    If Not frm8ARegister.lblRep.Text = 4 And Not frm8ARegister.lblRep.Text = 6 Then

                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima21")
                            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
                        Catch ex As Exception

                        End Try
                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima11")
                            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
                        Catch ex As Exception

                        End Try

                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima31")
                            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
                        Catch ex As Exception

                        End Try
                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima42")
                            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
                        Catch ex As Exception

                        End Try
                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima41")
                            xField.ApplyFont(New Font(DefFont, 7, FontStyle.Regular))
                        Catch ex As Exception

                        End Try
                        Try
                            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("Appshera1")
                            xField.ApplyFont(New Font(DefFont, 8, FontStyle.Regular))
                        Catch ex As Exception

                        End Try


                    End If
                End If
            End If

        End If

        ' For layout 5 these lookups have no Try, so a missing object raises an error out of the
        ' method. Unlike the general block, AppChatrusima41 here keeps the default size and style.
        If frm8ARegister.lblRep.Text = 5 Then
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima11")
            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima31")
            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima21")
            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("AppChatrusima41")
            xField.ApplyFont(New Font(DefFont, DefFontSize, DefFontStyle))
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("Appshera1")
            xField.ApplyFont(New Font(DefFont, 7, FontStyle.Regular))
        End If

        ' Only layout 3 uses the separate MV font settings, applied to App71.
        If frm8ARegister.lblRep.Text = 3 Then
            xField = RptDoc.ReportDefinition.Sections(4).ReportObjects("App71")
            xField.ApplyFont(New Font(DefFontMV, DefFontSizeMV, DefFontStyleMV))
        End If

        ' Margins typed in inches go through ConvertInchesToTwips in the left, top, right, bottom
        ' order that PageMargins takes. CDbl on a blank or non-numeric box raises an error.
        If tmpMargin Then
            RptDoc.PrintOptions.ApplyPageMargins(New PageMargins(ConvertInchesToTwips(CDbl(txtLeft.Text)), ConvertInchesToTwips(CDbl(txtTop.Text)), ConvertInchesToTwips(CDbl(txtRight.Text)), ConvertInchesToTwips(CDbl(txtBottom.Text))))
        End If


        ' Data is bound after all layout changes, and the parameter is set after binding. A layout
        ' without "My Parameter" is still shown because that failure is ignored.
        RptDoc.SetDataSource(ds1)
        Try
            Dim DbName00 As String = GetSettingRoundNumberValue()
            RptDoc.SetParameterValue("My Parameter", DbName00)
        Catch ex As Exception

        End Try

        ' Assigning the source displays the report, and the 75 percent zoom is applied once it is
        ' loaded.
        CrystalReportViewer1.ReportSource = RptDoc
        CrystalReportViewer1.Zoom(75)


    End Sub

End Class
