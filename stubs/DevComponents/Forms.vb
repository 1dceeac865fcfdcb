' Stand-in for the DevComponents control suite (DevComponents.DotNetBar), built on System.Windows.Forms (see README).
' The form base class and the style manager component.

Namespace DevComponents.DotNetBar

    ''' <summary>A form of the suite: a plain Form; glass drawing is a kept setting.</summary>
    Public Class OfficeForm
        Inherits Form

        Public Property EnableGlass As Boolean = True
    End Class

    ''' <summary>Holds the application-wide style settings the designers give; the stand-in draws plainly.</summary>
    Public Class StyleManager
        Inherits ComponentModel.Component

        Public Sub New()
        End Sub

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property ManagerColorTint As Color = Color.Empty
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>The two colours a metro colour table is made from.</summary>
    Public Structure MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public Property CanvasColor As Color
        Public Property BaseColor As Color
    End Structure

End Namespace
