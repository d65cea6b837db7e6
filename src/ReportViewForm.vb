' Shows Crystal Reports in a viewer and lets the user adjust where check fields print.
' PrintPreview loads a .rpt file from the startup folder and, for the two check reports, moves
' seven objects in section 2 to coordinates stored in ReportOption. It then fills formula fields,
' binds the data table, and keeps its arguments so btnDefualt and Button1 can rebuild the same
' preview. When the form is built with ShowReportOption, choosing a ReportOption row loads its
' coordinates into nudLeft/nudTop, btnSave writes them back, and btnRefresh previews the
' constructor's Cheque row with the edited position. Arabic settings use the fldLeft/fldTop
' columns and CheckReport, while other settings use the En-prefixed columns and EnCheckReport.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class ReportViewForm
    ''' <summary>
    ''' Cheque row ID that btnRefresh previews; it is stored only when the constructor shows the
    ''' options panel, otherwise it stays 0.
    ''' </summary>
    Dim ID As Integer
    ''' <summary>
    ''' These three fields hold the last arguments given to PrintPreview, so the reset buttons can
    ''' rebuild the preview with the same report, amount text and data.
    ''' </summary>
    Dim ReportName As String
    Dim NumbertText As String
    Dim ReportData As DataTable
    ''' <summary>
    ''' Default write-only property, so an assignment such as form(name, text) = table runs this
    ''' setter. ReportOption rows are mapped to the seven report objects by their position in the
    ''' result, not by ID, so the query needs at least seven rows in the expected order.
    ''' </summary>
    Default Public WriteOnly Property PrintPreview(ByVal ReportName As String, Optional ByVal NumbertText As String = "", Optional ByVal IsDemo As String = "") As DataTable
        Set(ByVal value As DataTable)
            Me.ReportName = ReportName
            Me.NumbertText = NumbertText
            Me.ReportData = value
            Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            ' The file name is built from the report name, e.g. "CheckReport" becomes
            ' StartupPath\CheckReport.rpt.
            rpt.FileName = Application.StartupPath & "\" & ReportName & ".rpt"
            If ReportName = "CheckReport" Then
                ' Each coordinate is read as a string and converted implicitly to the report
                ' object's numeric Left/Top. A non-numeric value, or fewer than seven rows, throws
                ' out of the setter.
                Dim dt As DataTable = GetDataFromTable("SELECT fldLeft,fldTop,fldFontSize,fldIsBold FROM ReportOption")
                rpt.ReportDefinition.Sections(2).ReportObjects("CheckDate2").Left = dt.Rows(0).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CheckDate2").Top = dt.Rows(0).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("UnderLine2").Left = dt.Rows(1).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("UnderLine2").Top = dt.Rows(1).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CustName1").Left = dt.Rows(2).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CustName1").Top = dt.Rows(2).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("DecimalAmmount1").Left = dt.Rows(3).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("DecimalAmmount1").Top = dt.Rows(3).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("IntText1").Left = dt.Rows(4).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("IntText1").Top = dt.Rows(4).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("NumbertText1").Left = dt.Rows(5).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("NumbertText1").Top = dt.Rows(5).Item("fldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("Descr1").Left = dt.Rows(6).Item("fldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("Descr1").Top = dt.Rows(6).Item("fldTop").ToString()
            ElseIf ReportName = "EnCheckReport" Then
                ' Same positional mapping as the Arabic branch, but reading the English layout
                ' columns.
                Dim dt As DataTable = GetDataFromTable("SELECT EnfldLeft,EnfldTop,fldFontSize,fldIsBold FROM ReportOption")
                rpt.ReportDefinition.Sections(2).ReportObjects("CheckDate2").Left = dt.Rows(0).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CheckDate2").Top = dt.Rows(0).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("UnderLine2").Left = dt.Rows(1).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("UnderLine2").Top = dt.Rows(1).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CustName1").Left = dt.Rows(2).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("CustName1").Top = dt.Rows(2).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("DecimalAmmount1").Left = dt.Rows(3).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("DecimalAmmount1").Top = dt.Rows(3).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("IntText1").Left = dt.Rows(4).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("IntText1").Top = dt.Rows(4).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("NumbertText1").Left = dt.Rows(5).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("NumbertText1").Top = dt.Rows(5).Item("EnfldTop").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("Descr1").Left = dt.Rows(6).Item("EnfldLeft").ToString()
                rpt.ReportDefinition.Sections(2).ReportObjects("Descr1").Top = dt.Rows(6).Item("EnfldTop").ToString()
            End If
            ' The value is wrapped in single quotes so Crystal treats it as a string literal. An
            ' empty argument leaves the formula as defined in the .rpt file.
            If NumbertText <> "" Then rpt.DataDefinition.FormulaFields("NumbertText").Text = "'" & NumbertText & "'"
            If IsDemo <> "" Then rpt.DataDefinition.FormulaFields("IsDemo").Text = "'" & IsDemo & "'"
            ' Data is bound only after layout and formulas are set, and then the viewer shows the
            ' finished document.
            rpt.SetDataSource(value)
            Me.CrystalReportViewer.ReportSource = rpt
        End Set
    End Property
    ''' <summary>
    ''' ShowReportOption controls the options panel, whether the field list is loaded, and whether
    ''' ID is kept.
    ''' </summary>
    Public Sub New(Optional ByVal ShowReportOption As Boolean = False, Optional ByVal ID As Integer = 0)
        InitializeComponent()

        Me.pnlReportOptions.Visible = ShowReportOption
        If ShowReportOption Then
            Try
                ' The combo shows FldText or EnFldText depending on SysLang and uses ID as its
                ' value. If the query fails, the combo stays empty.
                Dim DT As DataTable = GetDataFromTable("SELECT ID,FldText,EnFldText FROM ReportOption")
                If DT Is Nothing Then
                    Throw New Exception("")
                Else
                    Me.cmdFeildText.DataSource = DT
                    If My.Settings.SysLang = "Ar" Then
                        Me.cmdFeildText.DisplayMember = "FldText"
                    Else
                        Me.cmdFeildText.DisplayMember = "EnFldText"
                    End If
                    Me.cmdFeildText.ValueMember = "ID"
                    ' Starting with no selection means no coordinates load until the user picks a
                    ' field.
                    Me.cmdFeildText.SelectedIndex = -1
                End If
            Catch ex As Exception

            End Try
            Me.ID = ID
        End If
    End Sub


    ''' <summary>
    ''' Loads the stored Left/Top of the selected ReportOption row into the spin boxes, using the
    ''' column pair for the current language. Any exception, such as no matching row or a value
    ''' outside the spin box range, ends the handler and leaves the boxes unchanged.
    ''' </summary>
    Private Sub cmdFeildText_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdFeildText.SelectedIndexChanged
        Try
            If My.Settings.SysLang = "Ar" Then
                Dim DT As DataTable = GetDataFromTable("SELECT fldLeft,fldTop FROM ReportOption WHERE ID = " & CInt(Me.cmdFeildText.SelectedValue))
                If DT Is Nothing Then
                    Throw New Exception("")
                Else
                    Me.nudLeft.Value = CDec(DT.Rows(0).Item("fldLeft").ToString())
                    Me.nudTop.Value = CDec(DT.Rows(0).Item("fldTop").ToString())
                End If
            Else
                Dim DT As DataTable = GetDataFromTable("SELECT EnfldLeft,EnfldTop FROM ReportOption WHERE ID = " & CInt(Me.cmdFeildText.SelectedValue))
                If DT Is Nothing Then
                    Throw New Exception("")
                Else
                    Me.nudLeft.Value = CDec(DT.Rows(0).Item("EnfldLeft").ToString())
                    Me.nudTop.Value = CDec(DT.Rows(0).Item("EnfldTop").ToString())
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the spin box values to the selected row. Success is a DoCommand result of exactly 1
    ''' affected row.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If cmdFeildText.SelectedValue Is Nothing Then Exit Sub
        Try
            Dim Result As Integer
            Try
                If My.Settings.SysLang = "Ar" Then
                    Result = DoCommand("UPDATE ReportOption SET fldLeft = " + nudLeft.Value.ToString + " , fldTop = " + nudTop.Value.ToString + " WHERE ID = " & CInt(cmdFeildText.SelectedValue), Nothing, False)
                Else
                    Result = DoCommand("UPDATE ReportOption SET EnfldLeft = " + nudLeft.Value.ToString + " , EnfldTop = " + nudTop.Value.ToString + " WHERE ID = " & CInt(cmdFeildText.SelectedValue), Nothing, False)

                End If
            Catch ex As Exception
                ' A thrown error is treated like zero affected rows, so it falls into the message
                ' below.
                Result = 0
            End Try
            If Result = 1 Then
            Else
                ' The message includes the result count, e.g. 0 when no row matched or the command
                ' failed.
                MessageBox.Show("لم يتم الحفظ   ,  " & Result)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Previews without saving: it builds a fresh compiled report for the language, moves only the
    ''' chosen object to the spin box values, and binds the Cheque row for ID.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            Dim report As Object
            If My.Settings.SysLang = "Ar" Then
                report = New CheckReport
            Else
                report = New EnCheckReport
            End If
            Dim fieldObject As FieldObject
            Dim textObject As TextObject
            ' Value 5 (IntText1) is a text object and the others are field objects, which is why
            ' two variables exist and the branch below tests for 5 again.
            Select Case cmdFeildText.SelectedValue
                Case 1
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("CheckDate2")
                Case 2
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("UnderLine2")
                Case 3
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("CustName1")
                Case 4
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("DecimalAmmount1")
                Case 5
                    textObject = report.ReportDefinition.Sections(2).ReportObjects("IntText1")
                Case 6
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("NumbertText1")
                Case 7
                    fieldObject = report.ReportDefinition.Sections(2).ReportObjects("Descr1")
            End Select
            If cmdFeildText.SelectedValue = 5 Then
                ' Spin box values are decimals and are rounded to whole numbers for the report
                ' object's integer position.
                textObject.Left = Convert.ToInt32(nudLeft.Value)
                textObject.Top = Convert.ToInt32(nudTop.Value)
            Else
                fieldObject.Left = Convert.ToInt32(nudLeft.Value)
                fieldObject.Top = Convert.ToInt32(nudTop.Value)
            End If

            Dim DT As New DataTable
            Try
                ' If the query fails or returns Nothing, the handler exits and the viewer keeps
                ' its previous report.
                DT = GetDataFromTable("SELECT * FROM Cheque WHERE ID = " & ID)
                If DT Is Nothing Then
                    Throw New Exception("")
                End If
            Catch ex As Exception
                Exit Sub
            End Try
            ' The amount is converted to words with clsConversion: Horof for Arabic,
            ' ConvertNumberToENG otherwise. With no matching row the text stays empty.
            Dim AmountText As String = ""
            If DT.Rows.Count > 0 Then
                If My.Settings.SysLang = "Ar" Then
                    AmountText = New clsConversion().Horof(DT.Rows(0).Item("CheckAmmount").ToString())
                Else
                    AmountText = New clsConversion().ConvertNumberToENG(DT.Rows(0).Item("CheckAmmount").ToString())
                End If
            End If
            ' Quoted as a Crystal string literal, matching PrintPreview.
            report.DataDefinition.FormulaFields.Item("NumbertText").Text = "'" & AmountText & "'"
            report.SetDataSource(DT)
            CrystalReportViewer.ReportSource = report
            ' Refresh makes the viewer redraw with the new source and positions.
            CrystalReportViewer.Refresh()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ReportViewForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Rebuilds the last preview, which re-reads the saved coordinates from ReportOption and drops
    ''' unsaved spin box edits. IsDemo is not passed, so that formula keeps its .rpt definition.
    ''' </summary>
    Private Sub btnDefualt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefualt.Click
        Me.PrintPreview(ReportName, NumbertText) = ReportData
    End Sub

    ''' <summary>
    ''' Copies default coordinates from DefualtReportOption into ReportOption for every row whose ID
    ''' matches, touching only the current language's columns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim Result As Integer
            If My.Settings.SysLang = "Ar" Then
                Result = DoCommand("UPDATE DefualtReportOption INNER JOIN ReportOption ON DefualtReportOption.ID = ReportOption.ID SET ReportOption.fldLeft = [DefualtReportOption].[fldLeft], ReportOption.fldTop = [DefualtReportOption].[fldTop];", Nothing, False)
            Else
                Result = DoCommand("UPDATE DefualtReportOption INNER JOIN ReportOption ON DefualtReportOption.ID = ReportOption.ID SET ReportOption.EnfldLeft = [DefualtReportOption].[EnfldLeft], ReportOption.EnfldTop = [DefualtReportOption].[EnfldTop];", Nothing, False)
            End If
        Catch ex As Exception
            ' On failure the message is shown and the preview and selection are left as they were.
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The preview is rebuilt so the restored coordinates take effect.
        Me.PrintPreview(ReportName, NumbertText) = ReportData
        ' Clearing the selection raises SelectedIndexChanged first, so the spin boxes are zeroed
        ' only after that handler has run.
        cmdFeildText.SelectedIndex = -1
        nudLeft.Value = 0
        nudTop.Value = 0
    End Sub
    ''' <summary>
    ''' Loads the report, sets formulas and data like PrintPreview, but applies no ReportOption
    ''' layout and does not store its arguments. It prints one uncollated copy, with start and end
    ''' page 0 meaning all pages.
    ''' </summary>
    Public WriteOnly Property DirectPrint(ByVal ReportName As String, Optional ByVal NumbertText As String = "", Optional ByVal IsDemo As String = "") As DataTable
        Set(ByVal value As DataTable)
            Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
            rpt.FileName = Application.StartupPath & "\" & ReportName & ".rpt"
            If NumbertText <> "" Then rpt.DataDefinition.FormulaFields("NumbertText").Text = "'" & NumbertText & "'"
            If IsDemo <> "" Then rpt.DataDefinition.FormulaFields("IsDemo").Text = "'" & IsDemo & "'"
            rpt.SetDataSource(value)
            CrystalReportViewer.ReportSource = rpt
            rpt.PrintToPrinter(1, False, 0, 0)

        End Set
    End Property
End Class
