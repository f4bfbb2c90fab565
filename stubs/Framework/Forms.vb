' Stand-in for the framework's Windows Forms controls, with only the members that Form1 sets.
' A Textbox shows its BusinessObject's BindingField property each time that BO gets new data.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports MicroFour.StrataFrame.Business

Namespace MicroFour.StrataFrame.UI.Windows.Forms

    Public Class StandardForm
        Inherits Global.System.Windows.Forms.Form

        Public Property PrimaryBusinessObject As BusinessLayer
    End Class

    Public Class Label
        Inherits Global.System.Windows.Forms.Label

        Public Property IgnoreManageReadOnlyState As Boolean
        Public Property ParentContainer As ContainerControl
    End Class

    Public Class LinkLabel
        Inherits Global.System.Windows.Forms.LinkLabel

        Public Property IgnoreManageReadOnlyState As Boolean
        Public Property ParentContainer As ContainerControl
    End Class

    Public Class Textbox
        Inherits Global.System.Windows.Forms.TextBox

        Private _businessObject As BusinessLayer

        Public Property BindingEditable As Boolean
        Public Property BindingField As String
        Public Property BusinessObjectEvaluated As Boolean

        Public Property BusinessObject() As BusinessLayer
            Get
                Return _businessObject
            End Get
            Set(ByVal value As BusinessLayer)
                _businessObject = value
                AddHandler value.CurrentDataTableRefilled, AddressOf ShowField
            End Set
        End Property

        Private Sub ShowField()
            If _businessObject.CurrentRow Is Nothing Then
                Text = String.Empty
            Else
                Text = CStr(CallByName(_businessObject, BindingField, CallType.Get))
            End If
        End Sub
    End Class

    Public Class GradientFormHeader
        Inherits Control

        Public Property Title As String
        Public Property DetailText As String
        Public Property TitleShadow As Boolean
        Public Property PropertyToLocalize As String
        Public Property ParentContainer As ContainerControl

        Public Sub New(ByVal container As IContainer)
            MyBase.New()
            container.Add(Me)
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using back As LinearGradientBrush = New LinearGradientBrush(ClientRectangle, Color.SteelBlue, Color.White, LinearGradientMode.Horizontal), _
                  titleFont As Font = New Font(Font.FontFamily, 12.0!, FontStyle.Bold)
                e.Graphics.FillRectangle(back, ClientRectangle)
                e.Graphics.DrawString(Title, titleFont, Brushes.White, 8.0!, 6.0!)
                e.Graphics.DrawString(DetailText, Font, Brushes.Black, New RectangleF(24.0!, 30.0!, Width - 32, Height - 30))
            End Using
        End Sub
    End Class

End Namespace
