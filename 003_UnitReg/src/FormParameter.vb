' Builds a report-parameter dialog from stored report wizard metadata. GetParamCrystalReport
' fetches the definition for a report ID, splits its pipe-delimited lists into parallel arrays and
' creates one caption label and one editor per parameter. It fills each editor from the current
' values of a passed report document, or else from the stored defaults. AddObject then stacks the
' visible pairs in pParam. Lookup editors load their lists only when opened or typed into, through
' LoadCmb, and the OK button closes the dialog with DialogResult.OK.
Imports CalteNia
Imports FendarenControls
Imports DevExpress.XtraEditors.Controls

Public Class FormParameter
    ''' <summary>
    ''' Parallel to arParamObj: index i of both arrays describes the same report parameter.
    ''' </summary>
    Dim arLabel() 'Array to make label
    Dim arParamObj() 'array for the object (textbox,datetimepicker, combobox)
    Dim arParamOperator() 'array for operator

    Dim sRptPath As String

    Dim sReturnVal As String = ""  'The return val when user select
    Dim arDefVal() As String

    ''' <summary>
    ''' Exposes the created editors; each editor's Name is its report parameter name, so callers can
    ''' match values to parameters.
    ''' </summary>
    Public Property GetParamObj() As Object()
        Get
            Return arParamObj
        End Get
        Set(ByVal value() As Object)
            arParamObj = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the RptPath of the last definition row read by GetParamCrystalReport.
    ''' </summary>
    Public Property GetRptPath() As String
        Get
            Return sRptPath
        End Get
        Set(ByVal value As String)
            sRptPath = value
        End Set
    End Property

    Public Property ReturnVal() As String
        Get
            Return sReturnVal
        End Get
        Set(ByVal value As String)
            sReturnVal = value
        End Set
    End Property

    ''' <summary>
    ''' Lays out the label/editor pairs top-down. Each row's top is 30 plus the top of the last
    ''' control already in pParam, so rows fall at 30, 60, 90 and so on. Hidden pairs are never
    ''' added, so they take up no row.
    ''' </summary>
    Private Sub AddObject()
        Try
            Dim iTopPos As Integer = 0
            Dim iLeftPos As Integer = 0
            For i As Integer = 0 To arLabel.Length - 1
                arLabel(i).Left = 30
                ' Lookup editors start at 133 rather than 200.
                If TypeOf arParamObj(i) Is FendarenLookUpEdit Then
                    iLeftPos = 133
                    iTopPos = 30
                    If pParam.Controls.Count > 0 Then
                        iTopPos = iTopPos + pParam.Controls(pParam.Controls.Count - 1).Top
                    End If
                Else
                    iLeftPos = 200
                    iTopPos = 30
                    If pParam.Controls.Count > 0 Then
                        iTopPos = iTopPos + pParam.Controls(pParam.Controls.Count - 1).Top
                    End If
                End If

                With arLabel(i)
                    .Top = iTopPos
                    .Appearance.TextOptions.WordWrap = True
                End With

                With arParamObj(i)
                    .Top = iTopPos
                    .Left = iLeftPos
                    .width = 200
                    ' Label and editor are added together, so the last control in pParam is always
                    ' an editor on the current row.
                    If .Visible = True Then
                        pParam.Controls.Add(arLabel(i))
                        pParam.Controls.Add(arParamObj(i))
                    End If
                End With
            Next
        Catch ex As Exception
            HandledException(ex, "")
        End Try


    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Try
            DialogResult = DialogResult.OK
        Catch ex As Exception
            HandledException(ex, "")
        Finally
            ' Close runs in Finally, so the dialog closes even if setting DialogResult throws.
            Close()
        End Try

    End Sub

    Private Sub CmbControl_ButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
        Try
            ' Only the dropdown button reloads the list. The list is reloaded on every press with
            ' no filter key before the popup shows.
            If e.Button.Kind = ButtonPredefines.Down Then
                LoadCmb(sender)
                sender.ShowPopup()
            End If
        Catch ex As Exception
            HandledException(ex, "")
        End Try

    End Sub

    Private Sub comboControl_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
        Try
            ' Typed text is passed as the filter key, so the list is reloaded to match what the
            ' user entered.
            If sender.Text IsNot Nothing Then
                LoadCmb(sender, sender.text)
                sender.ShowPopup()
            End If

        Catch ex As Exception
            HandledException(ex, "")
        End Try

    End Sub
    ''' <summary>
    ''' The editor's Tag is "key" or "key*criteria". Only the part before '*' chooses which list to
    ''' load.
    ''' </summary>
    Public Sub LoadCmb(ByVal v_ObjCmb As DevExpress.XtraEditors.LookUpEdit, Optional ByVal v_sKey As String = "")
        Try
            Dim sCmb As String
            Dim scriteria As String
            Dim arTag() As String
            arTag = v_ObjCmb.Tag.Split("*"c)
            sCmb = arTag(0)
            If arTag.Length = 2 Then
                scriteria = arTag(1)
            End If

            ' CLOSEDATEHST is filled here from the closing-date history service with a single
            ' "Close Date" column. Every other key goes through the generic QuickCMBLoad.
            If sCmb = "CLOSEDATEHST" Then
                Dim dt As New DataTable
                dt = URServices.UtilitiesService.GetClosingDateHstInString(v_sKey)
                SetCMB(v_ObjCmb, dt, "CloseDate", "Close Date", "200", 0, 0)
            Else
                QuickCMBLoad(sCmb, v_ObjCmb, v_sKey, Nothing, Nothing, Nothing, Nothing, 0, 0, False)
            End If

        Catch ex As Exception
            HandledException(ex, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when an exception was caught, including "Report Not Exists". On success it
    ''' returns the default False. Each stored list holds one entry per parameter, and the entry
    ''' count comes from the control-type list.
    ''' </summary>
    Public Function GetParamCrystalReport(v_sRepID As String, Optional ByVal ov_ObjRep As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing) As Boolean
        Try
            Dim UCRRRep As New UCRRReportPreview
            Dim dtRepParam As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoDataTable


            LabelID.Text = "ID:"
            LabelPath.Text = "Path:"

            Dim sArrCtlType As String = ""
            Dim sArrVis As String = ""
            Dim sArrSearchInfo As String = ""
            Dim sArrCaption As String = ""
            Dim v_arDefVal As String = ""
            Dim sArrParamName As String = ""
            Dim sRepDesc As String = ""
            Dim sRptPath As String = ""

            dtRepParam = URServices.GeneralService.GetReportWizardbyRepID(v_sRepID)

            ' Each row overwrites the previous values, so only the last row's definition is used.
            For Each row As RS_GeneralService.dsGeneralCALSAVO.ReportWizardCalsavoRow In dtRepParam
                sArrCtlType = row.ArrCtlType
                sArrVis = row.Visible
                sArrSearchInfo = row.SubSearchInfo
                sArrCaption = row.ArrCaption
                v_arDefVal = row.ArrDefValue
                sArrParamName = row.ArrParamName
                sRepDesc = row.RepDesc
                sRptPath = row.RptPath
            Next

            UCRRRep.SetRptDesc = sRepDesc
            ' The local sRptPath shadows the field, so the field is set explicitly here.
            Me.sRptPath = sRptPath

            ' The check runs after the loop. With no rows the strings stay empty, and the thrown
            ' exception makes the function return True.
            If dtRepParam.Count = 0 Then
                Throw New Exception("Report Not Exists")
            End If

            Me.Text = sRepDesc
            Dim ArrOfCtlType As String() = sArrCtlType.Split(New Char() {"|"c})
            Dim ArrOfVis As String() = sArrVis.Split(New Char() {"|"c})
            Dim ArrOfSubSearch As String() = sArrSearchInfo.Split(New Char() {"|"c})
            Dim ArrOfCaption As String() = sArrCaption.Split(New Char() {"|"c})
            Dim ArrOfDefVal As String() = v_arDefVal.Split(New Char() {"|"c})
            Dim ArrOfParamName As String() = sArrParamName.Split(New Char() {"|"c})
            LblID.Text = sRepDesc & " (" & sRptPath & ")"
            LblPath.Text = g_CrystalReportPath
            ' If any other list has fewer entries than the control-type list, indexing it throws.
            ' The error is caught and the function returns True.
            For i As Integer = 0 To ArrOfCtlType.Length - 1
                If arLabel Is Nothing Then
                    ReDim arLabel(i)
                End If

                ReDim Preserve arLabel(i)
                arLabel(i) = New DevExpress.XtraEditors.LabelControl

                If arParamObj Is Nothing Then
                    ReDim arParamObj(i)
                End If

                ReDim Preserve arParamObj(i)
                ' A placeholder object; every branch of the Select below replaces it with a real
                ' editor.
                arParamObj(i) = New Object

                With arLabel(i)
                    .Tag = ArrOfCtlType(i)
                    .Text = ArrOfCaption(i)
                End With

                Dim sDataVal As String
                ' A passed report document takes priority: the first current value of the
                ' parameter with the same name is used instead of the stored default.
                If Not IsNothing(ov_ObjRep) Then
                    sDataVal = CType(ov_ObjRep.ParameterFields(ArrOfParamName(i)).CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value
                Else
                    sDataVal = ArrOfDefVal(i)
                End If

                Dim ctl As Object = arParamObj(i)
                Dim sSubSearch As String = ArrOfSubSearch(i)
                Select Case UCase(ArrOfCtlType(i))
                    Case "DATEPICKER"
                        arParamObj(i) = New DevExpress.XtraEditors.DateEdit
                        ' The default date is derived from the sub-search text, then replaced by
                        ' the report's value when a report document is given.
                        arParamObj(i).Datetime = ClassCommonFunction.GetDateDefaultVal(sSubSearch)
                        If Not IsNothing(ov_ObjRep) Then
                            arParamObj(i).Datetime = CType(sDataVal, Date)
                        End If
                        With CType(arParamObj(i), DevExpress.XtraEditors.DateEdit).Properties
                            .Mask.EditMask = GetFormatString("DATE")
                            .Mask.UseMaskAsDisplayFormat = True
                        End With
                    Case "COMBOBOX"
                        arParamObj(i) = New DevExpress.XtraEditors.ComboBoxEdit
                        ' The combo items come from the stored default entry split on '~', even
                        ' when a report document supplies the current value. For example "A~B"
                        ' gives the items A and B, and A is selected first.
                        Dim arInfo() As String = ArrOfDefVal(i).Split("~")
                        For z As Integer = 0 To arInfo.Length - 1
                            CType(arParamObj(i), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Add(arInfo(z))
                        Next
                        arParamObj(i).SelectedIndex = 0
                        If Not IsNothing(ov_ObjRep) Then
                            arParamObj(i).EditValue = sDataVal
                        End If
                    Case "TEXTBOXNUM"
                        arParamObj(i) = New DevExpress.XtraEditors.TextEdit
                        arParamObj(i).Text = sDataVal

                    Case Else
                        Dim sCmb As String = sSubSearch
                        If Len(sCmb) > 0 Then
                            Select Case UCase(sCmb)
                                ' These keys show the current user or company ID in a plain text
                                ' box, and that value replaces any default or report value.
                                Case "GETUSERID"
                                    arParamObj(i) = New DevExpress.XtraEditors.TextEdit
                                    sDataVal = SecurityManager.CurrentUser.qUserID
                                Case "GETCOID", "GETCOMPANYID", "GETCOMPANYNAME"
                                    arParamObj(i) = New DevExpress.XtraEditors.TextEdit
                                    sDataVal = g_CurrentCompanyID
                                Case Else
                                    arParamObj(i) = New FendarenLookUpEdit
                                    CType(arParamObj(i), FendarenLookUpEdit).Properties.Buttons.Add(New EditorButton(ButtonPredefines.Down))

                                    AddHandler CType(arParamObj(i), FendarenLookUpEdit).ButtonPressed, AddressOf CmbControl_ButtonPressed
                                    AddHandler CType(arParamObj(i), FendarenLookUpEdit).ProcessNewValue, AddressOf comboControl_ProcessNewValue
                            End Select

                            ' The lookup reads this Tag in LoadCmb to decide which list to load.
                            arParamObj(i).Tag = sSubSearch
                        Else
                            arParamObj(i) = New DevExpress.XtraEditors.TextEdit

                        End If
                        If Not TypeOf arParamObj(i) Is FendarenLookUpEdit Then
                            arParamObj(i).Text = sDataVal
                        Else
                            ' Lookups take their value through SetMyValue, while every other
                            ' editor gets it through Text.
                            arParamObj(i).SetMyValue(sDataVal)
                        End If

                End Select

                arParamObj(i).Name = ArrOfParamName(i)
                ' An empty visibility entry means hidden. Any other entry goes through CBool, so
                ' text such as "True" or "1" shows the pair, and text that is neither a boolean
                ' nor a number throws.
                arLabel(i).visible = CBool(IIf(ArrOfVis(i) = "", False, ArrOfVis(i)))
                arParamObj(i).visible = arLabel(i).visible
            Next

            AddObject()

        Catch ex As Exception
            HandledException(ex, "")
            GetParamCrystalReport = True
        End Try
    End Function

    ''' <summary>
    ''' Returns an edit mask by type name, and an empty string for unknown types. v_iNoDec affects
    ''' only "CUST". With the default of 2, up is 100, "100" minus its first character is "00", and
    ''' the decimal part becomes ".00". With 3 it becomes ".000".
    ''' </summary>
    Private Function GetFormatString(ByVal v_sType As String, Optional ByVal v_iNoDec As Int32 = 2) As String
        Dim sFormat As String = ""
        Dim s0DecDesc As String = ""
        Dim up As Double = 0

        ' With zero or negative decimals the decimal part stays empty, so "CUST" formats whole
        ' numbers only.
        If v_iNoDec > 0 Then
            up = 10 ^ v_iNoDec
            If up > 1 Then
                s0DecDesc = "." + Mid(CInt(up).ToString, 2)
            End If
        End If


        Select Case UCase(v_sType)
            Case "MONEY"
                sFormat = "##,###,##0.00;(##,###,##.00);-"
            Case "RATE", "FLOAT"
                sFormat = "##,###,##0.000000;(##,###,##.000000)"
            Case "PRICE"
                sFormat = "##,###,##0.0000;(##,###,##.0000);-"
            Case "CUST"
                sFormat = "##,###,##0" + s0DecDesc + ";(##,###,##0" + s0DecDesc + ")"
            Case "DATE"
                ' DateEdit masks in GetParamCrystalReport use this pattern and also display with
                ' it.
                sFormat = "dd-MMM-yyyy"
        End Select
        Return sFormat
    End Function


End Class
