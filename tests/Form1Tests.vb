Imports System.Reflection
Imports InheritanceTest
Imports MicroFour.StrataFrame.UI.Windows.Forms

'Each test drives Form1 as the program builds it, on the database made from src/Customers.sql.
Public Class Form1Tests

    'Raises LinkClicked on the form's own link control, as a click on it does.
    Private Shared Sub ClickLink(ByVal form As Form1, ByVal linkName As String)
        ' Controls(linkName) searches only the form's direct children, so the link must sit on the
        ' form itself or Links(0) below meets Nothing.
        Dim link As Windows.Forms.LinkLabel = CType(form.Controls(linkName), Windows.Forms.LinkLabel)
        ' OnLinkClicked is Protected, hence NonPublic reflection; invoking it raises LinkClicked,
        ' so its handlers run as on a real click, with the first link area as argument.
        Dim onLinkClicked As MethodInfo = GetType(Windows.Forms.LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        onLinkClicked.Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Shared Sub AssertShown(ByVal form As Form1, ByVal specialField As String, ByVal lastName As String, ByVal firstName As String)
        Assert.Equal(specialField, form.Controls("txtSpecialField").Text)
        Assert.Equal(lastName, form.Controls("txtcust_LastName").Text)
        Assert.Equal(firstName, form.Controls("txtcust_FirstName").Text)
    End Sub

    <Fact()> _
    Public Sub StartShowsTheMainForm()
        Using form As Form1 = New Form1()
            form.Show()
            Assert.Equal("Main Form", form.Text)
            Assert.Equal("Inheritance Test", CType(form.Controls("GradientFormHeader1"), GradientFormHeader).Title)
            ' Six links, matching the six fill routes the theory below clicks.
            Assert.Equal(6, form.Controls.OfType(Of Windows.Forms.LinkLabel)().Count())
            ' Nothing clicked yet, so all three boxes are empty.
            AssertShown(form, String.Empty, String.Empty, String.Empty)
        End Using
    End Sub

    ''' <summary>
    ''' Rows pair a link with its expected SpecialField: 333 and 555 are the constants the two src
    ''' fills select, 0 comes from a fill without that column, -444 is what the SuperBase and Base
    ''' routes give.
    ''' </summary>
    <Theory()> _
    <InlineData("lnkFillByOverload", "333")> _
    <InlineData("lnkFillByBusinessLayer", "0")> _
    <InlineData("lnkFillBySuperBase", "-444")> _
    <InlineData("lnkFillByBase", "-444")> _
    <InlineData("lnkFillByShadows", "555")> _
    <InlineData("lnkFillByIndirectShadows", "0")> _
    Public Sub LinkShowsTheCustomerAndItsSpecialField(ByVal linkName As String, ByVal specialField As String)
        Using form As Form1 = New Form1()
            ClickLink(form, linkName)
            AssertShown(form, specialField, "Anderson", "Carol")
            'The link leaves the form's BOs undisposed, still in the form's container.
            For Each boName As String In New String() {"CustomersBO1", "ShadowsCustomersBO1"}
                ' The BO properties are non-public, hence reflection; Component.Dispose removes a
                ' sited component from its container and clears Site, so a non-null Site shows no
                ' disposal.
                Dim bo As ComponentModel.Component = CType(GetType(Form1).GetProperty(boName, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form), ComponentModel.Component)
                Assert.NotNull(bo.Site)
            Next
        End Using
    End Sub

    'Each click fills and shows the form's own BO again.
    <Fact()> _
    Public Sub LinksWorkAfterEachOther()
        Using form As Form1 = New Form1()
            ClickLink(form, "lnkFillByShadows")
            ' Base after Shadows: -444 below proves the later fill replaced the 555.
            ClickLink(form, "lnkFillByBase")
            AssertShown(form, "-444", "Anderson", "Carol")
            ClickLink(form, "lnkFillByIndirectShadows")
            ClickLink(form, "lnkFillByOverload")
            AssertShown(form, "333", "Anderson", "Carol")
        End Using
    End Sub

    <Fact()> _
    Public Sub IdToLoadChoosesTheCustomer()
        Using form As Form1 = New Form1()
            ' Set before the click so the fill loads key 2, Baker Thomas, not the default Anderson
            ' Carol.
            form.IdToLoad = 2
            ClickLink(form, "lnkFillByBusinessLayer")
            AssertShown(form, "0", "Baker", "Thomas")
        End Using
    End Sub

End Class
