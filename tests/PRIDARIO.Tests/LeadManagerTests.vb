Imports System.Windows.Forms

Public Class LeadManagerTests

    Private Shared ReadOnly Property Manager As frmLead_Manager
        Get
            Return PRIDARIO.My.MyProject.Forms.frmLead_Manager
        End Get
    End Property

    ''' <summary>Starts the program inside its trial and opens the Lead Manager with "Try it out!".</summary>
    Friend Shared Sub StartLeadManager()
        NewRun()
        StartupTests.SetMisc(1, Now, "00000-00000-00000-00000-00000")
        Answer(DialogResult.OK) ' no job leads yet
        Run(Sub()
                PRIDARIO.My.MyProject.Forms.frmStartup.Show()
                PRIDARIO.My.MyProject.Forms.frmStartup.btnEvaluate.PerformClick()
                Manager.Timer1.Enabled = False
            End Sub)
        Dialogs.Clear()
    End Sub

    Private Shared Function SavedLeads() As edbDataSet.leadsDataTable
        Return New leadsTableAdapter().GetData()
    End Function

    <Fact>
    Public Sub LeadIsCreatedEditedCancelledAndDeleted()
        StartLeadManager()
        Answer(DialogResult.OK) ' empty title
        Run(Sub()
                Manager.btnNew.PerformClick()
                Assert.Same(Manager.tabDetails, Manager.TabControl1.SelectedTab)
                Assert.Equal("New", Manager.comboLeadStatus.Text)
                Manager.btnSaveDetails.PerformClick()
            End Sub)
        Assert.Contains("Enter Job Title", Dialogs(0))
        Assert.Equal(0, SavedLeads().Count)

        Run(Sub()
                Manager.tbJobTitle.Text = "Engineer"
                Manager.tbJobDetails.Text = "Builds things"
                Manager.btnSaveDetails.PerformClick()
                Assert.True(Manager.tbJobTitle.ReadOnly)
                Assert.Equal(1, Manager.lvMain.Items.Count)
            End Sub)
        Dim saved = SavedLeads()(0)
        Assert.Equal("Engineer", saved.title)
        Assert.Equal("New", saved.status)
        Assert.Equal(Now.Date, saved.dateadded)

        Run(Sub()
                Manager.btnUnlockDetails.PerformClick()
                Manager.tbJobTitle.Text = "Senior Engineer"
                Manager.comboLeadStatus.Text = "Application Submitted"
                Manager.btnSaveDetails.PerformClick()
                Manager.btnUnlockDetails.PerformClick()
                Manager.tbJobTitle.Text = "Not saved"
                Manager.btnCancel.PerformClick()
                Assert.Equal("Senior Engineer", Manager.tbJobTitle.Text)
                Assert.True(Manager.tbJobTitle.ReadOnly)
            End Sub)
        Assert.Equal("Senior Engineer", SavedLeads()(0).title)
        Assert.Equal("Application Submitted", SavedLeads()(0).status)

        Answer(DialogResult.Yes)
        Run(Sub()
                Manager.EdbDataSet.calendar.AddcalendarRow(1, Now.AddDays(1), New Date(9000, 12, 31), 0, "Interview", "At ten", saved.id, 0, 0)
                Manager.CalendarTableAdapter.Update(Manager.EdbDataSet)
                Manager.RefreshAllData()
                Manager.btnBack.PerformClick()
                Manager.lvMain.Items(0).Focused = True
                Manager.lvMain.Items(0).Selected = True
                Manager.btnDelete.PerformClick()
                Assert.Equal(0, Manager.lvMain.Items.Count)
                Assert.DoesNotContain(Manager.tabDetails, Manager.TabControl1.TabPages.Cast(Of TabPage))
            End Sub)
        Assert.Equal(0, SavedLeads().Count)
        Assert.Equal(-1, New calendarTableAdapter().GetData()(0).calleadlink)
    End Sub

    <Fact>
    Public Sub LeadSavedFromTheInternetJobBrowserIsListed()
        StartLeadManager()
        Answer(DialogResult.OK) ' added
        Run(Sub()
                Manager.btnBrowser.PerformClick()
                Dim browser = PRIDARIO.My.MyProject.Forms.frmInternetSearch
                browser.tbJobTitle.Text = "Analyst"
                browser.tbJobDetails.Text = "Reads numbers"
                browser.btnSaveLead.PerformClick()
            End Sub)
        Assert.Contains("Added Job Lead", Dialogs(0))
        Run(Sub()
                Assert.Equal("Analyst", Manager.lvMain.Items(0).Text)
                Assert.Equal("New", Manager.lvMain.Items(0).SubItems(1).Text)
            End Sub)
    End Sub
End Class
