<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.CustomersBO1 = New InheritanceTest.CustomersBO(Me.components)
        Me.Label1 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.txtSpecialField = New MicroFour.StrataFrame.UI.Windows.Forms.Textbox
        Me.GradientFormHeader1 = New MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader(Me.components)
        Me.txtcust_LastName = New MicroFour.StrataFrame.UI.Windows.Forms.Textbox
        Me.Label2 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.txtcust_FirstName = New MicroFour.StrataFrame.UI.Windows.Forms.Textbox
        Me.Label3 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.lnkFillByOverload = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.lnkFillByBusinessLayer = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.Label6 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.lnkFillBySuperBase = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.lnkFillByBase = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.Label7 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.Label8 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.ShadowsCustomersBO1 = New InheritanceTest.ShadowsCustomersBO(Me.components)
        Me.lnkFillByShadows = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.Label9 = New MicroFour.StrataFrame.UI.Windows.Forms.Label
        Me.lnkFillByIndirectShadows = New MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'CustomersBO1
        '
        Me.CustomersBO1.ParentContainer = Me
        Me.CustomersBO1.SynchronizingObject = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.IgnoreManageReadOnlyState = True
        Me.Label1.Location = New System.Drawing.Point(15, 342)
        Me.Label1.Name = "Label1"
        Me.Label1.ParentContainer = Me
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Special Field:"
        '
        'txtSpecialField
        '
        Me.txtSpecialField.BindingEditable = True
        Me.txtSpecialField.BindingField = "SpecialField"
        Me.txtSpecialField.BusinessObject = Me.CustomersBO1
        Me.txtSpecialField.BusinessObjectEvaluated = True
        Me.txtSpecialField.Location = New System.Drawing.Point(113, 342)
        Me.txtSpecialField.Name = "txtSpecialField"
        Me.txtSpecialField.Size = New System.Drawing.Size(100, 20)
        Me.txtSpecialField.TabIndex = 1
        '
        'GradientFormHeader1
        '
        Me.GradientFormHeader1.DetailText = "Test how overloading a non-overridable method is handled. Compare Overloads to Sh" & _
            "adows."
        Me.GradientFormHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GradientFormHeader1.Location = New System.Drawing.Point(0, 0)
        Me.GradientFormHeader1.Name = "GradientFormHeader1"
        Me.GradientFormHeader1.ParentContainer = Me
        Me.GradientFormHeader1.PropertyToLocalize = "Title"
        Me.GradientFormHeader1.Size = New System.Drawing.Size(553, 60)
        Me.GradientFormHeader1.TabIndex = 2
        Me.GradientFormHeader1.Title = "Inheritance Test"
        Me.GradientFormHeader1.TitleShadow = False
        '
        'txtcust_LastName
        '
        Me.txtcust_LastName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcust_LastName.BindingEditable = True
        Me.txtcust_LastName.BindingField = "cust_LastName"
        Me.txtcust_LastName.BusinessObject = Me.CustomersBO1
        Me.txtcust_LastName.BusinessObjectEvaluated = True
        Me.txtcust_LastName.Location = New System.Drawing.Point(113, 368)
        Me.txtcust_LastName.Name = "txtcust_LastName"
        Me.txtcust_LastName.Size = New System.Drawing.Size(399, 20)
        Me.txtcust_LastName.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.IgnoreManageReadOnlyState = True
        Me.Label2.Location = New System.Drawing.Point(15, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.ParentContainer = Me
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Last Name:"
        '
        'txtcust_FirstName
        '
        Me.txtcust_FirstName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtcust_FirstName.BindingEditable = True
        Me.txtcust_FirstName.BindingField = "cust_FirstName"
        Me.txtcust_FirstName.BusinessObject = Me.CustomersBO1
        Me.txtcust_FirstName.BusinessObjectEvaluated = True
        Me.txtcust_FirstName.Location = New System.Drawing.Point(113, 394)
        Me.txtcust_FirstName.Name = "txtcust_FirstName"
        Me.txtcust_FirstName.Size = New System.Drawing.Size(399, 20)
        Me.txtcust_FirstName.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.IgnoreManageReadOnlyState = True
        Me.Label3.Location = New System.Drawing.Point(15, 394)
        Me.Label3.Name = "Label3"
        Me.Label3.ParentContainer = Me
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "First Name:"
        '
        'lnkFillByOverload
        '
        Me.lnkFillByOverload.AutoEllipsis = True
        Me.lnkFillByOverload.AutoSize = True
        Me.lnkFillByOverload.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillByOverload.IgnoreManageReadOnlyState = True
        Me.lnkFillByOverload.Location = New System.Drawing.Point(16, 67)
        Me.lnkFillByOverload.Name = "lnkFillByOverload"
        Me.lnkFillByOverload.ParentContainer = Me
        Me.lnkFillByOverload.Size = New System.Drawing.Size(420, 17)
        Me.lnkFillByOverload.TabIndex = 11
        Me.lnkFillByOverload.TabStop = True
        Me.lnkFillByOverload.Text = "Click here to load the BO using the CustomerBO.FillByPrimaryKey"
        '
        'lnkFillByBusinessLayer
        '
        Me.lnkFillByBusinessLayer.AutoEllipsis = True
        Me.lnkFillByBusinessLayer.AutoSize = True
        Me.lnkFillByBusinessLayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillByBusinessLayer.IgnoreManageReadOnlyState = True
        Me.lnkFillByBusinessLayer.Location = New System.Drawing.Point(16, 95)
        Me.lnkFillByBusinessLayer.Name = "lnkFillByBusinessLayer"
        Me.lnkFillByBusinessLayer.ParentContainer = Me
        Me.lnkFillByBusinessLayer.Size = New System.Drawing.Size(385, 17)
        Me.lnkFillByBusinessLayer.TabIndex = 12
        Me.lnkFillByBusinessLayer.TabStop = True
        Me.lnkFillByBusinessLayer.Text = "Click here to load BO using BusinessLayer.FillByPrimaryKey"
        '
        'Label6
        '
        Me.Label6.AutoEllipsis = True
        Me.Label6.AutoSize = True
        Me.Label6.IgnoreManageReadOnlyState = True
        Me.Label6.Location = New System.Drawing.Point(13, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.ParentContainer = Me
        Me.Label6.Size = New System.Drawing.Size(466, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "The CustomerBO.FillByPrimaryKey overload loads the SpecialField with a non-zero po" & _
            "sitive value. "
        '
        'lnkFillBySuperBase
        '
        Me.lnkFillBySuperBase.AutoEllipsis = True
        Me.lnkFillBySuperBase.AutoSize = True
        Me.lnkFillBySuperBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillBySuperBase.IgnoreManageReadOnlyState = True
        Me.lnkFillBySuperBase.Location = New System.Drawing.Point(16, 122)
        Me.lnkFillBySuperBase.Name = "lnkFillBySuperBase"
        Me.lnkFillBySuperBase.ParentContainer = Me
        Me.lnkFillBySuperBase.Size = New System.Drawing.Size(362, 17)
        Me.lnkFillBySuperBase.TabIndex = 14
        Me.lnkFillBySuperBase.TabStop = True
        Me.lnkFillBySuperBase.Text = "Click here to load BO using SuperBase.FillByPrimaryKey"
        '
        'lnkFillByBase
        '
        Me.lnkFillByBase.AutoEllipsis = True
        Me.lnkFillByBase.AutoSize = True
        Me.lnkFillByBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillByBase.IgnoreManageReadOnlyState = True
        Me.lnkFillByBase.Location = New System.Drawing.Point(16, 150)
        Me.lnkFillByBase.Name = "lnkFillByBase"
        Me.lnkFillByBase.ParentContainer = Me
        Me.lnkFillByBase.Size = New System.Drawing.Size(324, 17)
        Me.lnkFillByBase.TabIndex = 15
        Me.lnkFillByBase.TabStop = True
        Me.lnkFillByBase.Text = "Click here to load BO using Base.FillByPrimaryKey"
        '
        'Label7
        '
        Me.Label7.AutoEllipsis = True
        Me.Label7.AutoSize = True
        Me.Label7.IgnoreManageReadOnlyState = True
        Me.Label7.Location = New System.Drawing.Point(13, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.ParentContainer = Me
        Me.Label7.Size = New System.Drawing.Size(420, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "The SuperBase.FillByPrimaryKey overload loads the SpecialField with a negative val" & _
            "ue. "
        '
        'Label8
        '
        Me.Label8.AutoEllipsis = True
        Me.Label8.AutoSize = True
        Me.Label8.IgnoreManageReadOnlyState = True
        Me.Label8.Location = New System.Drawing.Point(13, 291)
        Me.Label8.Name = "Label8"
        Me.Label8.ParentContainer = Me
        Me.Label8.Size = New System.Drawing.Size(427, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "The BusinessLayer.FillByPrimaryKey doesn't fill SpecialField and a default of zero" & _
            " is used. "
        '
        'ShadowsCustomersBO1
        '
        Me.ShadowsCustomersBO1.ParentContainer = Me
        Me.ShadowsCustomersBO1.SynchronizingObject = Me
        '
        'lnkFillByShadows
        '
        Me.lnkFillByShadows.AutoEllipsis = True
        Me.lnkFillByShadows.AutoSize = True
        Me.lnkFillByShadows.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillByShadows.IgnoreManageReadOnlyState = True
        Me.lnkFillByShadows.Location = New System.Drawing.Point(16, 180)
        Me.lnkFillByShadows.Name = "lnkFillByShadows"
        Me.lnkFillByShadows.ParentContainer = Me
        Me.lnkFillByShadows.Size = New System.Drawing.Size(477, 17)
        Me.lnkFillByShadows.TabIndex = 18
        Me.lnkFillByShadows.TabStop = True
        Me.lnkFillByShadows.Text = "Click here to load the BO using the ShadowsCustomerBO.FillByPrimaryKey"
        '
        'Label9
        '
        Me.Label9.AutoEllipsis = True
        Me.Label9.AutoSize = True
        Me.Label9.IgnoreManageReadOnlyState = True
        Me.Label9.Location = New System.Drawing.Point(14, 314)
        Me.Label9.Name = "Label9"
        Me.Label9.ParentContainer = Me
        Me.Label9.Size = New System.Drawing.Size(531, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "The ShadowsCustomersBO.FillByPrimaryKey shadows the FillByPrimaryKey and loads th" & _
            "e SpecialField with 555."
        '
        'lnkFillByIndirectShadows
        '
        Me.lnkFillByIndirectShadows.AutoEllipsis = True
        Me.lnkFillByIndirectShadows.AutoSize = True
        Me.lnkFillByIndirectShadows.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lnkFillByIndirectShadows.IgnoreManageReadOnlyState = True
        Me.lnkFillByIndirectShadows.Location = New System.Drawing.Point(16, 209)
        Me.lnkFillByIndirectShadows.Name = "lnkFillByIndirectShadows"
        Me.lnkFillByIndirectShadows.ParentContainer = Me
        Me.lnkFillByIndirectShadows.Size = New System.Drawing.Size(516, 17)
        Me.lnkFillByIndirectShadows.TabIndex = 21
        Me.lnkFillByIndirectShadows.TabStop = True
        Me.lnkFillByIndirectShadows.Text = "Click here to load the BO using a BusinessLayer set to the ShadowsCustomerBO"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 422)
        Me.Controls.Add(Me.lnkFillByIndirectShadows)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lnkFillByShadows)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lnkFillByBase)
        Me.Controls.Add(Me.lnkFillBySuperBase)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lnkFillByBusinessLayer)
        Me.Controls.Add(Me.lnkFillByOverload)
        Me.Controls.Add(Me.txtcust_FirstName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcust_LastName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GradientFormHeader1)
        Me.Controls.Add(Me.txtSpecialField)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "Form1"
        Me.PrimaryBusinessObject = Me.CustomersBO1
        Me.ShowInTaskbar = True
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Main Form"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomersBO1 As InheritanceTest.CustomersBO
    Friend WithEvents Label1 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents GradientFormHeader1 As MicroFour.StrataFrame.UI.Windows.Forms.GradientFormHeader
    Friend WithEvents txtSpecialField As MicroFour.StrataFrame.UI.Windows.Forms.Textbox
    Friend WithEvents txtcust_FirstName As MicroFour.StrataFrame.UI.Windows.Forms.Textbox
    Friend WithEvents Label3 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents txtcust_LastName As MicroFour.StrataFrame.UI.Windows.Forms.Textbox
    Friend WithEvents Label2 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents lnkFillByBusinessLayer As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkFillByOverload As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents lnkFillBySuperBase As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents Label7 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents lnkFillByBase As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents lnkFillByShadows As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel
    Friend WithEvents ShadowsCustomersBO1 As InheritanceTest.ShadowsCustomersBO
    Friend WithEvents Label9 As MicroFour.StrataFrame.UI.Windows.Forms.Label
    Friend WithEvents lnkFillByIndirectShadows As MicroFour.StrataFrame.UI.Windows.Forms.LinkLabel

End Class
