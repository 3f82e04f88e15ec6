' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry here serves.
' It holds only the types and members that MainFrm uses, written from those callers: each control is the plain
' Windows Forms control it stands for, and the palette, style and value objects only hold what is set on them.
' It is a renderer's stand-in: it draws nothing of its own.

Public Enum PaletteModeManager
    ProfessionalSystem
    Office2010Blue
    Office2010Black
    Office2010Silver
    Office2007Blue
    Office2007Black
    Office2007Silver
    SparkleBlue
    SparkleOrange
    SparklePurple
End Enum

Public Enum HeaderStyle
    HeaderSecondary
End Enum

Public Enum LabelStyle
    NormalControl
End Enum

Public Enum PaletteImageEffect
    Normal
End Enum

Public Enum DataGridViewStyle
    List
End Enum

Public Enum PaletteBackStyle
    GridBackgroundList
End Enum

Public Class KryptonManager
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property GlobalPaletteMode As PaletteModeManager
End Class

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonHeaderGroup
    Inherits KryptonPanel

    Public Sub New()
        Controls.Add(Panel)
    End Sub

    Public ReadOnly Property Panel As New KryptonPanel With {.Dock = DockStyle.Fill}
    Public Property HeaderStylePrimary As HeaderStyle
    Public Property HeaderVisibleSecondary As Boolean
    Public ReadOnly Property StateCommon As New HeaderGroupState
    Public ReadOnly Property ValuesPrimary As New HeaderValues
End Class

Public Class HeaderGroupState
    Public ReadOnly Property HeaderPrimary As New HeaderState
End Class

Public Class HeaderState
    Public ReadOnly Property Content As New ContentState
End Class

Public Class ContentState
    Public ReadOnly Property Image As New ImageState
    Public Property Padding As Padding
End Class

Public Class ImageState
    Public Property Effect As PaletteImageEffect
End Class

Public Class HeaderValues
    Public Property Heading As String
    Public Property Image As Image
End Class

Public Class LabelValues
    Public Property Text As String
End Class

Public Class GridStyles
    Public Property Style As DataGridViewStyle
    Public Property StyleBackground As PaletteBackStyle
End Class

Public Class KryptonDataGridView
    Inherits DataGridView

    Public ReadOnly Property GridStyles As New GridStyles
End Class

Public Class KryptonDataGridViewButtonColumn
    Inherits DataGridViewButtonColumn
End Class

Public Class KryptonListBox
    Inherits ListBox
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel

    Public ReadOnly Property Values As New LabelValues
End Class

Public Class KryptonCheckBox
    Inherits CheckBox

    Public Property LabelStyle As LabelStyle
    Public ReadOnly Property Values As New LabelValues
End Class

Public Class KryptonNumericUpDown
    Inherits NumericUpDown
End Class
