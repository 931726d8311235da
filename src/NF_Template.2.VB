Partial Public Class NF_Template
    Inherits System.Windows.Forms.Form

#Region "Private Variables"

    Dim bIsDirty As Boolean

#End Region
#Region "Form Components"

    Friend WithEvents tbTSeniorRater As System.Windows.Forms.TextBox

#End Region
#Region "UI Events"

    Private Sub cbTTeamNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeamNOB.Click

        bIsDirty = True

        cbTTeam1.Checked = False
        cbTTeam2.Checked = False
        cbTTeam3.Checked = False
        cbTTeam4.Checked = False
        cbTTeam5.Checked = False

    End Sub

    Private Sub cbTTeam1_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeam1.Click

        bIsDirty = True

        cbTTeamNOB.Checked = False
        cbTTeam2.Checked = False
        cbTTeam3.Checked = False
        cbTTeam4.Checked = False
        cbTTeam5.Checked = False

    End Sub

    Private Sub cbTTeam2_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeam2.Click

        bIsDirty = True

        cbTTeamNOB.Checked = False
        cbTTeam1.Checked = False
        cbTTeam3.Checked = False
        cbTTeam4.Checked = False
        cbTTeam5.Checked = False

    End Sub

    Private Sub cbTTeam3_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeam3.Click

        bIsDirty = True

        cbTTeamNOB.Checked = False
        cbTTeam1.Checked = False
        cbTTeam2.Checked = False
        cbTTeam4.Checked = False
        cbTTeam5.Checked = False

    End Sub

    Private Sub cbTTeam4_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeam4.Click

        bIsDirty = True

        cbTTeamNOB.Checked = False
        cbTTeam1.Checked = False
        cbTTeam2.Checked = False
        cbTTeam3.Checked = False
        cbTTeam5.Checked = False

    End Sub

    Private Sub cbTTeam5_Click(sender As System.Object, e As System.EventArgs) Handles cbTTeam5.Click

        bIsDirty = True

        cbTTeamNOB.Checked = False
        cbTTeam1.Checked = False
        cbTTeam2.Checked = False
        cbTTeam3.Checked = False
        cbTTeam4.Checked = False

    End Sub

    Private Sub cbTLeadNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbTLeadNOB.Click

        bIsDirty = True

        cbTLead1.Checked = False
        cbTLead2.Checked = False
        cbTLead3.Checked = False
        cbTLead4.Checked = False
        cbTLead5.Checked = False

    End Sub

    Private Sub cbTLead1_Click(sender As System.Object, e As System.EventArgs) Handles cbTLead1.Click

        bIsDirty = True

        cbTLeadNOB.Checked = False
        cbTLead2.Checked = False
        cbTLead3.Checked = False
        cbTLead4.Checked = False
        cbTLead5.Checked = False

    End Sub

    Private Sub cbTLead2_Click(sender As System.Object, e As System.EventArgs) Handles cbTLead2.Click

        bIsDirty = True

        cbTLeadNOB.Checked = False
        cbTLead1.Checked = False
        cbTLead3.Checked = False
        cbTLead4.Checked = False
        cbTLead5.Checked = False

    End Sub

    Private Sub cbTLead3_Click(sender As System.Object, e As System.EventArgs) Handles cbTLead3.Click

        bIsDirty = True

        cbTLeadNOB.Checked = False
        cbTLead1.Checked = False
        cbTLead2.Checked = False
        cbTLead4.Checked = False
        cbTLead5.Checked = False

    End Sub

    Private Sub cbTLead4_Click(sender As System.Object, e As System.EventArgs) Handles cbTLead4.Click

        bIsDirty = True

        cbTLeadNOB.Checked = False
        cbTLead1.Checked = False
        cbTLead2.Checked = False
        cbTLead3.Checked = False
        cbTLead5.Checked = False

    End Sub

    Private Sub cbTLead5_Click(sender As System.Object, e As System.EventArgs) Handles cbTLead5.Click

        bIsDirty = True

        cbTLeadNOB.Checked = False
        cbTLead1.Checked = False
        cbTLead2.Checked = False
        cbTLead3.Checked = False
        cbTLead4.Checked = False

    End Sub

    Private Sub cbTMISNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbTMISNOB.Click

        bIsDirty = True

        cbTMIS1.Checked = False
        cbTMIS2.Checked = False
        cbTMIS3.Checked = False
        cbTMIS4.Checked = False
        cbTMIS5.Checked = False

    End Sub

    Private Sub cbTMIS1_Click(sender As System.Object, e As System.EventArgs) Handles cbTMIS1.Click

        bIsDirty = True

        cbTMISNOB.Checked = False
        cbTMIS2.Checked = False
        cbTMIS3.Checked = False
        cbTMIS4.Checked = False
        cbTMIS5.Checked = False

    End Sub

    Private Sub cbTMIS2_Click(sender As System.Object, e As System.EventArgs) Handles cbTMIS2.Click

        bIsDirty = True

        cbTMISNOB.Checked = False
        cbTMIS1.Checked = False
        cbTMIS3.Checked = False
        cbTMIS4.Checked = False
        cbTMIS5.Checked = False

    End Sub

    Private Sub cbTMIS3_Click(sender As System.Object, e As System.EventArgs) Handles cbTMIS3.Click

        bIsDirty = True

        cbTMISNOB.Checked = False
        cbTMIS1.Checked = False
        cbTMIS2.Checked = False
        cbTMIS4.Checked = False
        cbTMIS5.Checked = False

    End Sub

    Private Sub cbTMIS4_Click(sender As System.Object, e As System.EventArgs) Handles cbTMIS4.Click

        bIsDirty = True

        cbTMISNOB.Checked = False
        cbTMIS1.Checked = False
        cbTMIS2.Checked = False
        cbTMIS3.Checked = False
        cbTMIS5.Checked = False

    End Sub

    Private Sub cbTMIS5_Click(sender As System.Object, e As System.EventArgs) Handles cbTMIS5.Click

        bIsDirty = True

        cbTMISNOB.Checked = False
        cbTMIS1.Checked = False
        cbTMIS2.Checked = False
        cbTMIS3.Checked = False
        cbTMIS4.Checked = False

    End Sub

    Private Sub cbTTACNOB_Click(sender As System.Object, e As System.EventArgs) Handles cbTTACNOB.Click

        bIsDirty = True

        cbTTAC1.Checked = False
        cbTTAC2.Checked = False
        cbTTAC3.Checked = False
        cbTTAC4.Checked = False
        cbTTAC5.Checked = False

    End Sub

    Private Sub cbTTAC1_Click(sender As System.Object, e As System.EventArgs) Handles cbTTAC1.Click

        bIsDirty = True

        cbTTACNOB.Checked = False
        cbTTAC2.Checked = False
        cbTTAC3.Checked = False
        cbTTAC4.Checked = False
        cbTTAC5.Checked = False

    End Sub

    Private Sub cbTTAC2_Click(sender As System.Object, e As System.EventArgs) Handles cbTTAC2.Click

        bIsDirty = True

        cbTTACNOB.Checked = False
        cbTTAC1.Checked = False
        cbTTAC3.Checked = False
        cbTTAC4.Checked = False
        cbTTAC5.Checked = False

    End Sub

    Private Sub cbTTAC3_Click(sender As System.Object, e As System.EventArgs) Handles cbTTAC3.Click

        bIsDirty = True

        cbTTACNOB.Checked = False
        cbTTAC1.Checked = False
        cbTTAC2.Checked = False
        cbTTAC4.Checked = False
        cbTTAC5.Checked = False

    End Sub

    Private Sub cbTTAC4_Click(sender As System.Object, e As System.EventArgs) Handles cbTTAC4.Click

        bIsDirty = True

        cbTTACNOB.Checked = False
        cbTTAC1.Checked = False
        cbTTAC2.Checked = False
        cbTTAC3.Checked = False
        cbTTAC5.Checked = False

    End Sub

    Private Sub cbTTAC5_Click(sender As System.Object, e As System.EventArgs) Handles cbTTAC5.Click

        bIsDirty = True

        cbTTACNOB.Checked = False
        cbTTAC1.Checked = False
        cbTTAC2.Checked = False
        cbTTAC3.Checked = False
        cbTTAC4.Checked = False

    End Sub

#End Region
#Region "TextBox Validation"

    Private Sub tbTDesig_Leave(sender As Object, e As EventArgs) Handles tbTDesig.Leave

        bIsDirty = True
        tbTDesig.Text = UCase(Trim(tbTDesig.Text))

    End Sub

    Private Sub tbTSSN_Leave(sender As Object, e As EventArgs) Handles tbTSSN.Leave

        bIsDirty = True

    End Sub

    Private Sub tbTUIC_Leave(sender As Object, e As EventArgs) Handles tbTUIC.Leave

        bIsDirty = True
        tbTUIC.Text = UCase(Trim(tbTUIC.Text))

    End Sub

    Private Sub tbTShipStation_Leave(sender As Object, e As EventArgs) Handles tbTShipStation.Leave

        bIsDirty = True
        tbTShipStation.Text = UCase(Trim(tbTShipStation.Text))

    End Sub

    Private Sub tbTPhysicalReadiness_Leave(sender As Object, e As EventArgs) Handles tbTPhysicalReadiness.Leave

        bIsDirty = True
        tbTPhysicalReadiness.Text = UCase(Trim(tbTPhysicalReadiness.Text))

    End Sub

    Private Sub tbTReportingSenior_Leave(sender As Object, e As EventArgs) Handles tbTReportingSenior.Leave

        bIsDirty = True
        tbTReportingSenior.Text = UCase(Trim(tbTReportingSenior.Text))

    End Sub

    Private Sub tbTRSGrade_Leave(sender As Object, e As EventArgs) Handles tbTRSGrade.Leave

        bIsDirty = True
        tbTRSGrade.Text = UCase(Trim(tbTRSGrade.Text))

    End Sub

    Private Sub tbTRSDesig_Leave(sender As Object, e As EventArgs) Handles tbTRSDesig.Leave

        bIsDirty = True
        tbTRSDesig.Text = UCase(Trim(tbTRSDesig.Text))

    End Sub

    Private Sub tbTRSTitle_Leave(sender As Object, e As EventArgs) Handles tbTRSTitle.Leave

        bIsDirty = True
        tbTRSTitle.Text = UCase(Trim(tbTRSTitle.Text))

    End Sub

    Private Sub tbTRSUIC_Leave(sender As Object, e As EventArgs) Handles tbTRSUIC.Leave

        bIsDirty = True
        tbTRSUIC.Text = UCase(Trim(tbTRSUIC.Text))

    End Sub

    Private Sub tbTPrimaryDuty_Leave(sender As Object, e As EventArgs) Handles tbTPrimaryDuty.Leave

        bIsDirty = True
        tbTPrimaryDuty.Text = UCase(Trim(tbTPrimaryDuty.Text))

    End Sub

    Private Sub tbTCounseler_Leave(sender As Object, e As EventArgs) Handles tbTCounseler.Leave

        bIsDirty = True
        tbTCounseler.Text = UCase(Trim(tbTCounseler.Text))

    End Sub

    Private Sub tbTRecommendA_Leave(sender As Object, e As EventArgs) Handles tbTRecommendA.Leave

        bIsDirty = True
        tbTRecommendA.Text = UCase(Trim(tbTRecommendA.Text))

    End Sub

    Private Sub tbTRecommendB_Leave(sender As Object, e As EventArgs) Handles tbTRecommendB.Leave

        bIsDirty = True
        tbTRecommendB.Text = UCase(Trim(tbTRecommendB.Text))

    End Sub

    Private Sub tbTSeniorRater_Leave(sender As Object, e As EventArgs) Handles tbTSeniorRater.Leave

        bIsDirty = True
        tbTSeniorRater.Text = UCase(Trim(tbTSeniorRater.Text))

    End Sub

#End Region
#Region "DateTimePicker Validation"

    Private Sub dteTDateReported_ValueChanged(sender As Object, e As EventArgs) Handles dteTDateReported.ValueChanged

        bIsDirty = True
        dteTDateReported.CustomFormat = "yyMMMdd"

    End Sub

    Private Sub dteTFromDate_ValueChanged(sender As Object, e As EventArgs) Handles dteTFromDate.ValueChanged

        bIsDirty = True
        dteTFromDate.CustomFormat = "yyMMMdd"

    End Sub

    Private Sub dteTToDate_ValueChanged(sender As Object, e As EventArgs) Handles dteTToDate.ValueChanged

        bIsDirty = True
        dteTToDate.CustomFormat = "yyMMMdd"

    End Sub

    Private Sub tbTRater_Leave(sender As Object, e As EventArgs) Handles tbTRater.Leave

        bIsDirty = True
        tbTRater.Text = UCase(tbTRater.Text)

    End Sub

#End Region

End Class
