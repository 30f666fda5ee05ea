' Stand-in for the skin engine SkinSoft.VisualStyler, a renderer of skins that is not rebuilt here.
' It draws no skin: it keeps the name of the style that it was asked to load.
Namespace SkinSoft.VisualStyler

    Public Enum ToolStripRenderStyle
        Custom
    End Enum

    Public Class VisualStyler
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property License As Licensing.VisualStylerLicense
        Public Property ToolStripStyle As ToolStripRenderStyle
        Public Property StyleName As String

        Public Sub LoadVisualStyle(ByVal source As Object, ByVal name As String)
            Me.StyleName = name
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

Namespace SkinSoft.VisualStyler.Licensing

    Public Class VisualStylerLicense
    End Class

End Namespace
