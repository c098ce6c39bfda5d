Partial Public Class StlArap04L
    Inherits CALRENOR.SC.UI.SCView

    ''' <summary>
    ''' Defaults the slip range to the seven days ending today and the base date to today, all as
    ''' yyyyMMdd text.
    ''' </summary>
    Private Sub setDefaultValues()
        OFFICE_CD.SelectedValue = ClientSessionInfo.OfficeCode
        S_ACCT_CD_FM.DataParams = "OfficeCode:" & ClientSessionInfo.OfficeCode
        S_ACCT_CD_TO.DataParams = String.Format("OfficeCode:'{0}'", ClientSessionInfo.OfficeCode)
        S_SLIP_YMD_FM.Text = DateAndTime.Now.AddDays(-7).ToString("yyyyMMdd")
        S_SLIP_YMD_TO.Text = DateAndTime.Now.Date.ToString("yyyyMMdd")
        S_BASIC_YMD.Text = DateAndTime.Now.Date.ToString("yyyyMMdd")

        S_SLIP_YMD_FM.Focus()
    End Sub

    Public Sub SearchData()
        ' Checks run in screen order, and the first empty field gets focus and stops the search,
        ' so only one message shows per attempt.
        If OFFICE_CD.SelectedValue = "" Then
            MsgBox("Please input OFFICE!")
            OFFICE_CD.Focus()
            Return
        End If

        If S_SLIP_YMD_FM.Text = "" Then
            MsgBox("Please input SLIP Date!")
            S_SLIP_YMD_FM.Focus()
            Return
        End If

        If S_SLIP_YMD_TO.Text = "" Then
            MsgBox("Please input SLIP Date!")
            S_SLIP_YMD_TO.Focus()
            Return
        End If

        If S_BASIC_YMD.Text = "" Then
            MsgBox("Please input BASIC Date!")
            S_BASIC_YMD.Focus()
            Return
        End If

        If S_ACCT_CD_FM.Text = "" Then
            MsgBox("Please input Account Code!")
            S_ACCT_CD_FM.Focus()
            Return
        End If

        If S_ACCT_CD_TO.Text = "" Then
            MsgBox("Please input Account Code!")
            S_ACCT_CD_TO.Focus()
            Return
        End If

        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()
            Return
        End If

        ' The call returns at once and the result arrives later in searchData_OnCompleted. This
        ' Catch only sees errors raised while starting the call.
        Try
            WCF.WCFBiz.Instance.MethodCallAsync("CALRENOR.Biz.StlArap04L", "Search", ConvertToDataset(), AddressOf searchData_OnCompleted)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub searchData_OnCompleted(ByVal sender As Object, _
                                       ByVal e As CALRENOR.SC.WCF.SRBiz.MethodCallCompletedEventArgs)
        Dim dsResult As DataSet = e.Result
        Dim dtResult As DataTable
        ' WG1 is emptied before the status is checked, so a failed search leaves it blank rather
        ' than showing the previous results.
        CType(WG1.DataSource, DataTable).Rows.Clear()

        ' The service reply must hold a KEY_VALUE_PAIRS table with at least one row. Row 0 carries
        ' Status and StatusMessage.
        dtResult = dsResult.Tables("KEY_VALUE_PAIRS")

        Dim drStatusInfo As DataRow = dtResult.Rows(0)
        If drStatusInfo("Status") = "SUCCESS" Then
            BindToDataset(dsResult, "Data")
        Else
            MsgBox(drStatusInfo("StatusMessage"))
            Return
        End If

        ' Browse state is reached only on success. The failure branch returns before this line.
        Me.DataState = CALRENOR.SC.UI.DataStates.Browse

    End Sub


    Public Sub ExcelData()
        Dim work As CALRENOR.SC.UI.SCControls.WebGrid
        If S_PRT_TYPE.SelectedValue = "" Then
            MsgBox("Please Select Search Type!")
            S_PRT_TYPE.Focus()
            Return
        Else
            ' "D" and "B" both export WG1. Any other value exports WG2, which for "S" is the grid
            ' made visible in S_PRT_TYPE_SelectedIndexChanged.
            If S_PRT_TYPE.SelectedValue = "D" Then
                work = WG1
            ElseIf S_PRT_TYPE.SelectedValue = "B" Then
                work = WG1
            Else
                work = WG2
            End If
        End If

        Dim gv As DevExpress.XtraGrid.Views.Grid.GridView = work.MainView
        If gv IsNot Nothing Then
            dlgSaveExcel.Filter = "Excel 2007 File (*.xlsx)|*.xlsx|All Files (*.*)|*.*"

            If dlgSaveExcel.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Detail rows are expanded so they go into the file. The setting stays on the view
                ' after the export.
                gv.OptionsPrint.ExpandAllDetails = True
                ' The file is always written as xlsx, even when a different name is chosen under
                ' All Files.
                gv.ExportToXlsx(dlgSaveExcel.FileName)
                MsgBox("Save complete.")
            End If
        End If
    End Sub

    Private Sub StlDcn01L_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setDefaultValues()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        ExcelData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        SearchData()
    End Sub

    Private Sub S_PRT_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles S_PRT_TYPE.SelectedIndexChanged
        ' "S" shows the summary grid WG2 and every other value shows WG1. ExcelData must pick the
        ' grid by the same values, or it will export a hidden grid.
        If S_PRT_TYPE.SelectedValue = "S" Then
            WG1.Visible = False
            WG2.Visible = True
        Else
            WG1.Visible = True
            WG2.Visible = False
        End If
    End Sub

End Class
