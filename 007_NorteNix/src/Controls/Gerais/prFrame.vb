' A container control that draws its own border and fixes its background color. Setting
' BorderStyle or resizing calls Refresh, which raises Paint, where the border is drawn along the
' outermost pixels. Any BackColor assignment is overridden: Transparent when visual styles are
' off, otherwise the system window color. LabelText is only stored; nothing shown here reads it.
Imports System.ComponentModel

Namespace Controls.Gerais
    Public Class prFrame

        Private Sub prFrame_AutoValidateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.AutoValidateChanged

        End Sub


        Public Sub New()
            MyBase.New()
            'This call is required by the Windows Form Designer.
            InitializeComponent()

            'Add any initialization after the InitializeComponent() call
            BackColor = SystemColors.Window

        End Sub

        Private msLabelText As String = ""
        Public Property LabelText() As String
            Get
                LabelText = msLabelText
            End Get
            Set(ByVal Value As String)
                msLabelText = Value
            End Set
        End Property

        Private miBorderStyle As BorderStyle = BorderStyle.Fixed3D
        ''' <summary>
        ''' Shadows hides the base BorderStyle, so the base property keeps its own value and the
        ''' border comes from prFrame_Paint.
        ''' </summary>
        Public Shadows Property BorderStyle() As BorderStyle
            Get
                BorderStyle = miBorderStyle
            End Get
            Set(ByVal Value As BorderStyle)
                miBorderStyle = Value
                Me.Refresh()
            End Set
        End Property

        <Browsable(False), _
        DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), _
        EditorBrowsable(EditorBrowsableState.Never), _
        Bindable(False)> _
        Public Overrides Property BackColor() As System.Drawing.Color
            Get
                ' Hidden from the designer and never serialized.
                If Application.VisualStyleState = VisualStyles.VisualStyleState.NoneEnabled Then
                    Return Color.Transparent
                End If
                Return SystemColors.Window
            End Get
            Set(ByVal value As System.Drawing.Color)
                If Application.VisualStyleState = VisualStyles.VisualStyleState.NoneEnabled Then
                    value = Color.Transparent
                Else
                    value = SystemColors.Window
                End If
                MyBase.BackColor = value
            End Set
        End Property

        Private Sub prFrame_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
            ' The border hugs the edges, so it is redrawn on every resize.
            Me.Refresh()
        End Sub

        Private Sub prFrame_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
            Try
                ' Width 100 gives miWidth 99, the index of the last pixel column.
                Dim miWidth As Integer = Width - 1
                Dim miHeight As Integer = Height - 1

                ' Fixed3D uses light lines on the top and left edges and dark lines on the bottom
                ' and right edges, each two pixels thick, giving a raised look.
                If miBorderStyle = BorderStyle.Fixed3D Then
                    e.Graphics.DrawLine(Pens.White, 0, 0, miWidth - 1, 0)
                    e.Graphics.DrawLine(Pens.Gainsboro, 1, 1, miWidth - 2, 1)
                    e.Graphics.DrawLine(Pens.White, 0, 0, 0, miHeight - 1)
                    e.Graphics.DrawLine(Pens.Gainsboro, 1, 1, 1, miHeight - 2)

                    e.Graphics.DrawLine(Pens.DarkGray, 1, miHeight - 1, miWidth - 1, miHeight - 1)
                    e.Graphics.DrawLine(Pens.DimGray, 0, miHeight, miWidth, miHeight)
                    e.Graphics.DrawLine(Pens.DarkGray, miWidth - 1, 1, miWidth - 1, miHeight - 1)
                    e.Graphics.DrawLine(Pens.DimGray, miWidth, 0, miWidth, miHeight)
                ElseIf miBorderStyle = BorderStyle.FixedSingle Then
                    ' With width miWidth the rectangle spans pixels 0 to miWidth, the whole
                    ' control. Any other style draws nothing.
                    e.Graphics.DrawRectangle(Pens.Black, 0, 0, miWidth, miHeight)
                End If
            Catch vException As Exception
                ' Errors go to TrataErro instead of escaping from the paint handler.
                Util.FunGen.TrataErro(vException)
            End Try
        End Sub
    End Class
End Namespace
