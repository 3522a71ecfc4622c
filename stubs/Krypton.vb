'Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which is not served:
'plain Windows Forms controls with only the members that the forms' designers set.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteModeManager
        Office2010Black
    End Enum

    Public Enum PaletteBackStyle
        GridBackgroundCustom1
    End Enum

    Public Class KryptonForm
        Inherits Form
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' The style is only stored here and the panel keeps a plain Panel background, whereas
        ''' Krypton paints the panel by this style.
        ''' </summary>
        Public Property PanelBackStyle As PaletteBackStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As ButtonValues

        Public Sub New()
            Values = New ButtonValues(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    'The text and image of a KryptonButton, shown on the button itself.
    Public Class ButtonValues
        Private ReadOnly owner As Button

        Public Sub New(ByVal owner As Button)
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

        Public Property Image As Image
            Get
                Return owner.Image
            End Get
            Set(ByVal value As Image)
                owner.Image = value
            End Set
        End Property
    End Class

    Public Class KryptonManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Setting this changes nothing in this stub, whereas Krypton's manager restyles its
        ''' controls with the chosen palette.
        ''' </summary>
        Public Property GlobalPaletteMode As PaletteModeManager

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace
