Imports System.Windows.Forms

Public Class JobSiteTests

    Private Shared ReadOnly Property Config As frmJobSearchConfig
        Get
            Return PRIDARIO.My.MyProject.Forms.frmJobSearchConfig
        End Get
    End Property

    Private Shared ReadOnly Property Browser As frmInternetSearch
        Get
            Return PRIDARIO.My.MyProject.Forms.frmInternetSearch
        End Get
    End Property

    ''' <summary>Answers the site editor: types the name and address and saves.</summary>
    Private Shared Sub AnswerEditor(name As String, url As String)
        ' The handler fills in the editor when it opens. BeginInvoke posts the Save click so that
        ' it runs from the editor's message loop after the handler has returned, not inside it.
        Answer(Sub(f)
                   Dim editor = DirectCast(f, frmJobWebsiteEdit)
                   editor.tbFriendlyName.Text = name
                   editor.tbWebsiteURL.Text = url
                   editor.BeginInvoke(CType(Sub() editor.btnSave.PerformClick(), MethodInvoker))
               End Sub)
    End Sub

    ''' <summary>
    ''' The match is by prefix because the default site's text gains " (Default)", as 723 shows;
    ''' First throws when no site matches.
    ''' </summary>
    Private Shared Function Site(name As String) As ListViewItem
        Return Config.lvSearchSites.Items.Cast(Of ListViewItem)().First(Function(i) i.Text.StartsWith(name))
    End Function

    ''' <summary>
    ''' Reads from the database, so SingleOrDefault gives Nothing once a site is deleted (741) and
    ''' throws if two rows share the name.
    ''' </summary>
    Private Shared Function Saved(name As String) As edbDataSet.jobwebsitesRow
        Dim ds As New edbDataSet()
        Call New jobwebsitesTableAdapter().Fill(ds.jobwebsites)
        Return ds.jobwebsites.SingleOrDefault(Function(r) r.sitename = name)
    End Function

    ''' <summary>Opens the site configuration from the Internet Job Browser.</summary>
    Private Shared Sub OpenConfig()
        PRIDARIO.My.MyProject.Forms.frmLead_Manager.btnBrowser.PerformClick()
        ' Label.OnClick is protected, so it is invoked through reflection to raise the Click of
        ' lblConfigure.
        GetType(Label).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Browser.lblConfigure, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub JobSitesAreAddedEditedEnabledMadeDefaultAndDeleted()
        LeadManagerTests.StartLeadManager()
        ' The editor answers are used in the order the editor opens: three adds (718 to 720), then
        ' the edit of Beta (727) and the edit of Alpha (729).
        AnswerEditor("Alpha Jobs", "http://alpha.example")
        AnswerEditor("Beta Jobs", "http://beta.example")
        AnswerEditor("Gamma Jobs", "http://gamma.example")
        AnswerEditor("Beta Jobs", "http://beta.example/search")
        AnswerEditor("Alpha Jobs", "http://alpha.example/jobs")
        Answer(DialogResult.Yes) ' delete
        Run(Sub()
                OpenConfig()
                Config.btnAdd.PerformClick()
                Config.btnAdd.PerformClick()
                Config.btnAdd.PerformClick()
                Site("Alpha Jobs").Selected = True
                Config.btnDefault.PerformClick()
                Assert.Equal("Alpha Jobs (Default)", Site("Alpha Jobs").Text)
                ' Unchecking disables Beta, which is saved as siteenabled 0 (740) and keeps it out
                ' of the browser's list.
                Site("Beta Jobs").Checked = False
                ' Edits of a disabled site and of the default keep those settings.
                Site("Beta Jobs").Selected = True
                Config.btnEdit.PerformClick()
                Site("Alpha Jobs").Selected = True
                Config.btnEdit.PerformClick()
                Site("Gamma Jobs").Selected = True
                Config.btnDelete.PerformClick()
                Assert.Equal(2, Config.lvSearchSites.Items.Count)
                Config.btnClose.PerformClick()
                ' Only enabled sites reach the browser's combo: Beta is disabled and Gamma
                ' deleted, leaving Alpha, which as the default is also the one selected.
                Assert.Equal({"Alpha Jobs"}, Browser.comboSites.Items.Cast(Of String)().ToArray())
                Assert.Equal("Alpha Jobs", Browser.comboSites.Text)
            End Sub)
        Assert.Equal(CByte(1), Saved("Alpha Jobs").sitedefault)
        Assert.Equal("http://alpha.example/jobs", Saved("Alpha Jobs").siteurl)
        Assert.Equal("http://beta.example/search", Saved("Beta Jobs").siteurl)
        Assert.Equal(CByte(0), Saved("Beta Jobs").siteenabled)
        Assert.Null(Saved("Gamma Jobs"))
    End Sub

    <Fact>
    Public Sub DeleteSiteAnsweredNoThenYesDeletesThatSite()
        LeadManagerTests.StartLeadManager()
        AnswerEditor("Alpha Jobs", "http://alpha.example")
        ' No answers the first delete at 754, leaving the site in place; Yes answers the second at
        ' 755, which removes it.
        Answer(DialogResult.No)
        Answer(DialogResult.Yes)
        Run(Sub()
                OpenConfig()
                Config.btnAdd.PerformClick()
                Site("Alpha Jobs").Selected = True
                Config.btnDelete.PerformClick()
                Config.btnDelete.PerformClick()
                Assert.Equal(0, Config.lvSearchSites.Items.Count)
                ' With the list empty nothing is selected, so Edit, Delete and Default must all be
                ' off.
                Assert.False(Config.btnEdit.Enabled OrElse Config.btnDelete.Enabled OrElse Config.btnDefault.Enabled)
            End Sub)
        Assert.Null(Saved("Alpha Jobs"))
    End Sub
End Class
