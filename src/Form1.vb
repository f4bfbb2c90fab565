' Each link handler loads the record keyed by IdToLoad through CustomersBO1 or
' ShadowsCustomersBO1, changing only the declared type of the reference. The shadows handlers then
' copy the rows into CustomersBO1, so every path ends there.
Imports MicroFour.StrataFrame.Business
Public Class Form1

    ''' <summary>
    ''' Starts at 1, so the links load key 1 until IdToLoad is set.
    ''' </summary>
    Private _idToLoad As Integer = 1
    Public Property IdToLoad() As Int32
        Get
            Return _idToLoad
        End Get
        Set(ByVal value As Int32)
            _idToLoad = value
        End Set
    End Property

    Private Sub lnkFillByOverload_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillByOverload.LinkClicked
        CustomersBO1.FillByPrimaryKey(IdToLoad)
    End Sub

    Private Sub lnkFillByBusinessLayer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillByBusinessLayer.LinkClicked
        ' The call binds by this variable's static type: an Overridable member still runs the
        ' runtime override, a shadowed one does not.
        Dim bo As BusinessLayer = CustomersBO1
        bo.FillByPrimaryKey(IdToLoad)
    End Sub

    Private Sub lnkFillBySuperBase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillBySuperBase.LinkClicked
        Dim bo As SuperBaseBO = CustomersBO1
        bo.FillByPrimaryKey(IdToLoad)
    End Sub

    Private Sub lnkFillByBase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillByBase.LinkClicked
        Dim bo As BaseBO = CustomersBO1
        bo.FillByPrimaryKey(IdToLoad)
    End Sub


    Private Sub lnkFillByShadows_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillByShadows.LinkClicked
        ShadowsCustomersBO1.FillByPrimaryKey(IdToLoad)
        ' Must follow the fill; the copy clears CustomersBO1 and refills it from the source's
        ' default view.
        CustomersBO1.CopyDataFrom(ShadowsCustomersBO1, BusinessCloneDataType.ClearAndFillFromDefaultView)
    End Sub

    Private Sub lnkFillByIndirectShadows_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFillByIndirectShadows.LinkClicked
        Dim bo As BusinessLayer = ShadowsCustomersBO1
        bo.FillByPrimaryKey(IdToLoad)
        CustomersBO1.CopyDataFrom(bo, BusinessCloneDataType.ClearAndFillFromDefaultView)
    End Sub

    Private Sub TestShadowsVsOverloads()
        Dim myGuid As Guid = Guid.NewGuid
        ' A new random Guid makes overload resolution pick a Guid-accepting FillByPrimaryKey
        ' rather than the Int32 one.
        CustomersBO1.FillByPrimaryKey(myGuid)
    End Sub
End Class
