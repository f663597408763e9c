''' <summary>
''' Groups thin subclasses of the RECore component and control types under nested classes, and none
''' of these subclasses adds members to its base. A public field records the chosen Skin.
''' </summary>
Public Class RECore

    ''' <summary>
    ''' Left unset, this field is Skin.System, the enum's zero value.
    ''' </summary>
    Public mControlSkin As Skin

    Public Enum Skin
        System = 0
        Blue = 1
        Black = 2
    End Enum

    Public Class RE_Components
        ''' <summary>
        ''' ToolboxItem(False) keeps these subclasses out of the Windows Forms designer toolbox.
        ''' </summary>
        <System.ComponentModel.ToolboxItem(False)> _
        Public Class RE_RECoreInfoHeaderManager
            Inherits RECoreInfoHeaderManager
        End Class
    End Class
    Public Class RE_Controls
        <System.ComponentModel.ToolboxItem(False)> _
        Public Class RE_RECoreColorPicker
            Inherits RECoreColorPicker
        End Class
        <System.ComponentModel.ToolboxItem(False)> _
        Public Class RE_RECoreRSSReader
            Inherits RECoreRSSReader
        End Class
        <System.ComponentModel.ToolboxItem(False)> _
        Public Class RE_RECoreAdvancedColorPicker
            Inherits RECoreAdvancedColorPicker
        End Class
        <System.ComponentModel.ToolboxItem(False)> _
        Public Class RE_RECoreKeyCodePicker
            Inherits RECoreKeyCodePicker
        End Class
    End Class
    Public Class RE_Libraries
    End Class

End Class
