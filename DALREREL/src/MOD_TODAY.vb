''' <summary>
''' Switches the main form's view panel to one today chart: every other control in the container is
''' hidden by comparing names, then the chosen user control and the panel are made visible.
''' </summary>
Module MOD_TODAY
    Public Sub TODAY_MONTH_CHART_SHOW(ByVal FRMMAIN As frmMainNet)
        For Each ctl As Control In FRMMAIN.uiPanelViewContainer.Controls

            If ctl.Name <> FRMMAIN.UCToday1.Name Then ctl.Visible = False

        Next

        FRMMAIN.UCToday1.Visible = True
        FRMMAIN.uiPanelView.Visible = True
    End Sub

    Public Sub Today_Wip_Chart_Show(ByVal frmmain As frmMainNet)
        For Each ctl As Control In frmmain.uiPanelViewContainer.Controls

            If ctl.Name <> frmmain.UCTodayWip1.Name Then ctl.Visible = False

        Next
        frmmain.UCTodayWip1.Visible = True
        frmmain.uiPanelView.Visible = True
    End Sub

End Module
