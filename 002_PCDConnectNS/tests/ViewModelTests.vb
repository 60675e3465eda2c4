''' <summary>
''' Checks that ViewModel_PCDConnect raises PropertyChanged under each property's own name, in the
''' order the properties are set, and that PCDVisiblityToggle drives the Visible flag of the
''' Application it holds. Both tests use a proxy Application that stores only Visible and throws
''' NotSupportedException for any other member.
''' </summary>
Public Class ViewModelTests

    <Fact>
    Public Sub ConnectionStatePropertiesTellTheirBindingsByName()
        Dim model As New ViewModel_PCDConnect()
        Dim changed As New List(Of String)
        AddHandler model.PropertyChanged, Sub(sender, e) changed.Add(e.PropertyName)

        model.PCD = ApplicationStandIn.Create()
        model.PCDCanPPExecute = True
        model.IsPCDAccessible = True
        model.IsPCDVisible = True
        model.IsActivePPAccessible = True
        model.PCDDefaultMachine = "CMM1"

        Assert.Equal({"PCD", "PCDCanPPExecute", "IsPCDAccessible", "IsPCDVisible", "IsActivePPAccessible",
                      "PCDDefaultMachine"}, changed)
    End Sub

    <Fact>
    Public Sub PCDVisiblityToggleShowsAndHidesTheApplication()
        Dim model As New ViewModel_PCDConnect()
        ' With no PCD assigned yet, the toggle reads False.
        Assert.False(model.PCDVisiblityToggle)
        Dim pcd As PCDLRN.Application = ApplicationStandIn.Create()
        model.PCD = pcd
        ' The handler is attached after PCD is assigned, so that notification stays out of the
        ' list.
        Dim changed As New List(Of String)
        AddHandler model.PropertyChanged, Sub(sender, e) changed.Add(e.PropertyName)

        model.PCDVisiblityToggle = True
        Assert.True(pcd.Visible)
        Assert.True(model.PCDVisiblityToggle)

        model.PCDVisiblityToggle = False
        Assert.False(pcd.Visible)
        Assert.False(model.PCDVisiblityToggle)
        ' Each toggle set must raise exactly one notification.
        Assert.Equal({"PCDVisiblityToggle", "PCDVisiblityToggle"}, changed)
    End Sub

End Class
