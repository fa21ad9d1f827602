Module modControls

    ''' <summary>
    ''' Builds a new control of the same runtime type, then copies only the listed properties.
    ''' Anything not listed keeps the new control's defaults.
    ''' </summary>
    Friend Function CloneControl(ByVal c As Control) As Control
        ' Standard Winforms properties to be cloned
        Dim clonedControl As Control = CType(ObjectFactory.NewAs(c), Control)
        ObjectFactory.CloneProperties(clonedControl, c, "Size", "Location", _
        "Enabled")
        ' More properties for LabelDropDowns
        If TypeOf clonedControl Is LabelDropDown.LabelDropDown Then ObjectFactory.CloneProperties(clonedControl, c, "LabelText", "SetTooltip")

        ' More properties for Buttons
        If TypeOf clonedControl Is Button Then ObjectFactory.CloneProperties(clonedControl, c, "Text", "UseVisualStyleBackColor")
        ' More properties for Labels
        If TypeOf clonedControl Is Label Then ObjectFactory.CloneProperties(clonedControl, c, "Text", "Size", "Font")
        ' The clone has no parent, so it is not shown until added to a container.
        Return clonedControl
    End Function
End Module
