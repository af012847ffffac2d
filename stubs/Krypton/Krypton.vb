' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package
' registry here serves: the Krypton controls that the designer files use, as plain Windows
' Forms controls, with only the members that those files set. Palettes draw nothing.

Public Enum PaletteMode
    [Global]
    Office2010Black
End Enum

''' <summary>The Values.Text of a Krypton control: the control's own Text.</summary>
Public Class KryptonValues
    Private ReadOnly owner As Control

    Public Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(ByVal value As String)
            owner.Text = value
        End Set
    End Property
End Class

Public Class KryptonForm
    Inherits Form
    Public Property PaletteMode As PaletteMode
    Public Property TextExtra As String
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements System.ComponentModel.ISupportInitialize
    Public Property PaletteMode As PaletteMode

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonComboBox
    Inherits ComboBox
    Implements System.ComponentModel.ISupportInitialize
    Public Property PaletteMode As PaletteMode

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Public Property PaletteMode As PaletteMode
    Public ReadOnly Property Values As New KryptonValues(Me)
End Class

Public Class KryptonLabel
    Inherits Label
    Public ReadOnly Property Values As New KryptonValues(Me)
End Class

Public Class KryptonCheckBox
    Inherits CheckBox
    Public ReadOnly Property Values As New KryptonValues(Me)
End Class

Public Class KryptonTextBox
    Inherits TextBox
    Public Property PaletteMode As PaletteMode
End Class

Public Class KryptonRichTextBox
    Inherits RichTextBox
    Public Property PaletteMode As PaletteMode
End Class
