Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a fresh form, points it at a temporary tariff file and closes it at the end.
''' </summary>
Public Class TDUltraTreeTests

    ''' <summary>
    ''' Placeholder {0} is the band name, {1} is inserted after Name (Type, SpecialDate), and {2}
    ''' after StartDay (EndDay); passing an empty string for {2} produces a band with no EndDay.
    ''' </summary>
    Private Const Band As String = "<TimeBand><Name>{0}</Name>{1}<StartTime>08:00:00</StartTime><EndTime>17:59:59</EndTime><StartDay>Monday</StartDay>{2}<Desc>Day</Desc></TimeBand>"

    ' Shows the form as the start does, with TariffData.xml holding the given bands, and closes
    ' each message box it opens, returning their titles.
    Private Shared Function ShowWithBands(ByVal form As TDUltraTree, ByVal bands As String) As List(Of String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, modConstants.gstrTariffDataFileNameDefault), "<TariffData><TimeBandList>" & bands & "</TimeBandList></TariffData>")
        ' This module-level directory is shared by every test, so tests must run one at a time,
        ' which the assembly attribute enforces.
        modConstants.gstr_Generic_ApplicationDirectory = folder
        Dim found As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, and the modal boxes opened while the form
        ' loads run their own message loop, so ticks still fire and each one closes every open
        ' modal form, recording its title.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                        found.Add(box.Text)
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        form.Show()
        closer.Stop()
        Return found
    End Function

    Private Shared Function TimeBandList(ByVal form As TDUltraTree) As TreeNode
        ' Assumes the first control is the tree and the band list is the first child of its first
        ' root node.
        Return CType(form.Controls(0), TreeView).Nodes(0).Nodes(0)
    End Function

    <Fact>
    Public Sub StartMakesTDUltraTreeTheMainForm()
        Dim appType As Type = GetType(TDUltraTree).Assembly.GetType("UltraTree.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        ' MyApplication and its members are not public, so reflection is needed to create it and
        ' run the step that assigns MainForm.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim mainForm As Object = appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(app)
        Assert.IsType(Of TDUltraTree)(mainForm)
        Assert.Equal("Tariff Data", CType(mainForm, Form).Text)
    End Sub

    <Fact>
    Public Sub LoadAddsEachBandUnderTimeBandList()
        Dim form As New TDUltraTree
        ' The first name uses XML entities, which must come back decoded as "Peak & Off<1>".
        Dim titles As List(Of String) = ShowWithBands(form, String.Format(Band, "Peak &amp; Off&lt;1&gt;", "<Type>Normal</Type>", "<EndDay>Friday</EndDay>") &
                                                            String.Format(Band, "Xmas", "<Type>Special</Type><SpecialDate>2026-12-25</SpecialDate>", "<EndDay>Sunday</EndDay>"))
        Dim list As TreeNode = TimeBandList(form)
        Assert.Equal({"Peak & Off<1>", "Xmas"}, list.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        Assert.True(list.IsExpanded)
        Assert.Equal({""}, titles)
        ' With two bands the upper bound is 2, so index 0 stays unused and the bands sit at 1 and
        ' 2.
        Assert.Equal(2, form.mstruct_TariffData_TimeBandComponent.GetUpperBound(0))
        Assert.Equal("Peak & Off<1>", form.mstruct_TariffData_TimeBandComponent(1).Name)
        Assert.Null(form.mstruct_TariffData_TimeBandComponent(1).SpecialDate)
        Assert.Equal("2026-12-25", form.mstruct_TariffData_TimeBandComponent(2).SpecialDate)
        Assert.Equal("Sunday", form.mstruct_TariffData_TimeBandComponent(2).EndDay)
        form.Close()
    End Sub

    <Fact>
    Public Sub BandWithoutRequiredFieldShowsErrorBoxAndKeepsBandsBefore()
        Dim form As New TDUltraTree
        ' "Broken" has no EndDay, so loading it must report an error while keeping "Peak".
        Dim titles As List(Of String) = ShowWithBands(form, String.Format(Band, "Peak", "", "<EndDay>Friday</EndDay>") & String.Format(Band, "Broken", "", ""))
        Assert.Equal({"Open TariffData XML To GUI"}, titles)
        Dim list As TreeNode = TimeBandList(form)
        Assert.Equal({"Peak"}, list.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        ' Expanding from the root makes the kept band node visible.
        list.TreeView.Nodes(0).ExpandAll()
        Assert.True(list.Nodes(0).IsVisible)
        Assert.Equal("Peak", form.mstruct_TariffData_TimeBandComponent(1).Name)
        Assert.Null(form.mstruct_TariffData_TimeBandComponent(1).Type)
        form.Close()
    End Sub
End Class
