' Hosts a Crystal Reports viewer and fills it with a report whose parameters come either from a
' FormParameter dialog or from a pipe-delimited string. setParameter (after setRepID) collects the
' parameter editors into arrObj and the report path, then calls ConfigureCrystalReports. That
' method loads the report file, applies arrObj values, logs every subreport and the main report on
' with credentials parsed from the decrypted connection string, and binds the result to the
' viewer. Progress is reported on the main form's status bar, which is hidden again at the end.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class UcReportCrystalReportViewer
    Dim RptPath As String
    ''' <summary>
    ''' Prefix joined directly to RptPath, so it must already end with a path separator.
    ''' </summary>
    Dim baseRptPath As String = g_CrystalReportPath
    ''' <summary>
    ''' Each element is used late-bound: its name is the report parameter name and its editValue the
    ''' value passed to the report.
    ''' </summary>
    Public arrObj() As Object
    Dim sRptID As String
    Private m_RepID As String = ""
    Dim reportDocument As ReportDocument
    Sub setRepID(ByVal v_sRepID As String)
        m_RepID = v_sRepID
    End Sub
    ''' <summary>
    ''' The body runs only when GetParamCrystalReport returns False; returns True only when the
    ''' report was configured.
    ''' </summary>
    Function setParameter(Optional ByVal ov_ReportDocument As ReportDocument = Nothing, Optional ByVal ov_sParam As String = Nothing) As Boolean
        Dim f As FormParameter
        Dim p() As String
        Dim i As Integer
        f = New FormParameter
        setParameter = False
        If Not f.GetParamCrystalReport(m_RepID, Nothing) Then
            'show form gable form
            If ov_sParam Is Nothing Then
                f.ShowDialog()
            End If
            arrObj = f.GetParamObj 'get criteria user input
            ' With ov_sParam "10|A", arrObj(0).editValue becomes "10" and arrObj(1) becomes "A";
            ' the string needs at least as many pieces as arrObj has entries, or p(i) is out of
            ' range.
            If Not IsNothing(ov_sParam) Then
                p = Split(ov_sParam, "|")
                For i = 0 To UBound(arrObj)
                    arrObj(i).editValue = p(i)
                Next
            End If
            RptPath = f.GetRptPath
            ' When the dialog was skipped, DialogResult keeps its default None, so this branch
            ' still runs.
            If f.DialogResult <> Windows.Forms.DialogResult.Cancel Then
                'display report
                ConfigureCrystalReports(ov_ReportDocument)
                setParameter = True
            End If
        End If

    End Function

    Private Sub UcReportCrystalReportViewer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Controls.Add(CrystalReportViewer)
        Catch ex As Exception
            Call HandledException(ex, "")
        End Try
    End Sub
    ''' <summary>
    ''' ov_SRptPath replaces RptPath, ov_ReportDocument is used instead of loading the file, and
    ''' ov_bShowReport False prepares the document without binding it to the viewer.
    ''' </summary>
    Friend Sub ConfigureCrystalReports(Optional ByVal ov_ReportDocument As ReportDocument = Nothing, Optional ByVal ov_bShowReport As Boolean = True, Optional ByVal ov_SRptPath As String = Nothing)
        If Not IsNothing(ov_SRptPath) Then
            RptPath = ov_SRptPath
        End If
        Dim BanDe As New ConnectionInfo
        Dim strConnection() As String
        Dim myTokens() As String
        Dim ItemName As String
        Dim ItemValue As String
        Dim i As Integer
        strConnection = DecryptString(My.Settings.Properties("connectionString").DefaultValue.ToString, "<decryption-key>").Split(";")
        Dim strFullPath As String = baseRptPath + RptPath
        ' Checked even when a document is passed in, so a missing file always throws.
        If Not System.IO.File.Exists(strFullPath) Then
            Throw New Exception("Error! The Report Not Exists.")
        End If

        With BanDe
            .IntegratedSecurity = False
            For i = 0 To strConnection.Length - 1
                ' Skips empty segments such as the one after a trailing ";".
                If Len(strConnection(i)) > 0 Then
                    ' Only the text between the first and second "=" becomes the value, and a
                    ' segment without "=" leaves no myTokens(1).
                    myTokens = Split(strConnection(i), "=")  'The string would eventually have to be parsed
                    'into the name array and the value array.
                    ItemName = myTokens(0)
                    ItemValue = myTokens(1)
                    ' Names are compared upper-cased; keys not listed here are ignored.
                    Select Case UCase(ItemName)
                        Case "DATA SOURCE"
                            .ServerName = ItemValue
                        Case "INITIAL CATALOG", "DATABASE"
                            .DatabaseName = ItemValue
                        Case "USER ID"
                            .UserID = ItemValue
                        Case "PASSWORD"
                            .Password = ItemValue
                    End Select
                End If
            Next
        End With

        If IsNothing(ov_ReportDocument) Then
            reportDocument = New ReportDocument
            reportDocument.Load(strFullPath)
        Else
            reportDocument = ov_ReportDocument
        End If

        UpdateProgressBar(20, "Set values for parameters . . .")

        ' Parameters are set before any logon, and subreports are logged on before the main
        ' report.
        SetValueForParameter(reportDocument)
        UpdateProgressBar(30, "Checking on subreports . . .")

        SetDBLogonForSubreports(BanDe, reportDocument)
        UpdateProgressBar(50, "Logon to database . . .")

        SetDBLogonForReport(BanDe, reportDocument)
        If ov_bShowReport Then
            CrystalReportViewer.ReportSource = reportDocument
            UpdateProgressBar(80, "Loading Report . . .")

            Me.Cursor = Cursors.WaitCursor
            With Me.CrystalReportViewer
                .ShowGroupTreeButton = False
                .ShowFirstPage()
                .Show()
            End With
            Me.Cursor = Cursors.Default
        End If

        UpdateProgressBar(0, "Ready")
        FormMainInstance.PBStatus.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        FormMainInstance.PBDesc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

    End Sub

    ''' <summary>
    ''' The table's logon info is updated with the shared ConnectionInfo, then applied back to that
    ''' table.
    ''' </summary>
    Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim myTables As Tables = myReportDocument.Database.Tables

        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables

            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo

            myTableLogonInfo.ConnectionInfo = myConnectionInfo

            myTable.ApplyLogOnInfo(myTableLogonInfo)

        Next

    End Sub

    ''' <summary>
    ''' Walks every section's objects and applies the same logon to each subreport found, opened by
    ''' its name.
    ''' </summary>
    Sub SetDBLogonForSubreports(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim mySections As Sections = myReportDocument.ReportDefinition.Sections

        For Each mySection As Section In mySections

            Dim myReportObjects As ReportObjects = mySection.ReportObjects

            For Each myReportObject As ReportObject In myReportObjects

                If myReportObject.Kind = ReportObjectKind.SubreportObject Then

                    Dim mySubreportObject As SubreportObject = CType(myReportObject, SubreportObject)

                    Dim mySubReportDocument As ReportDocument = mySubreportObject.OpenSubreport(mySubreportObject.SubreportName)

                    SetDBLogonForReport(myConnectionInfo, mySubReportDocument)

                End If

            Next

        Next

    End Sub
    ''' <summary>
    ''' arrObj must already be filled by setParameter; values are passed through unconverted.
    ''' </summary>
    Sub SetValueForParameter(ByVal myReportDocument As ReportDocument)

        For i As Integer = 0 To arrObj.Length - 1
            myReportDocument.SetParameterValue(arrObj(i).name, arrObj(i).editValue)
        Next
    End Sub
#Region " Update Progress Bar "
    ''' <summary>
    ''' Makes both bar items visible on every call, since ConfigureCrystalReports hides them when it
    ''' finishes.
    ''' </summary>
    Private Sub UpdateProgressBar(ByVal iPosition As Integer, ByVal sDesc As String)
        FormMainInstance.PBDesc.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        FormMainInstance.PBStatus.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        FormMainInstance.PBStatus.EditValue = iPosition
        FormMainInstance.PBDesc.EditValue = sDesc
    End Sub
#End Region

End Class
