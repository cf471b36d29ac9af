''' <summary>
''' Checks that raising the class's own QuotaFailed event gives the handler the exact DataTable set
''' on the args, and that four enum members keep fixed numeric values.
''' </summary>
Public Class WorkflowTests
    Event QuotaFailed As QuotaFailedEventHandler

    <Fact>
    Sub QuotaFailedHandsTheTableToTheListener()
        Dim args As New QuotaCheckEventArgs()
        ' New args start with no table, so one is assigned before raising.
        Assert.Null(args.FailedResources)
        args.FailedResources = New DataTable()
        Dim received As DataTable = Nothing
        AddHandler QuotaFailed, Sub(sender, e) received = e.FailedResources
        RaiseEvent QuotaFailed(Me, args)
        ' Assert.Same compares references, so the handler must receive that very table object.
        Assert.Same(args.FailedResources, received)
    End Sub

    <Fact>
    Sub StoredNumbersKeepTheirValues()
        Assert.Equal(0, CInt(MenuTypes.TreeMenu))
        Assert.Equal(1, CInt(MenuTypes.CollapsibleSidebarMenu))
        Assert.Equal(0, CInt(LoginLockdownLevels.Warning))
        Assert.Equal(1, CInt(LoginLockdownLevels.Error))
    End Sub
End Class
