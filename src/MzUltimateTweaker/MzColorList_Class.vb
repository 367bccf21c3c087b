Namespace MzUltimateTweaker
''' <summary>The colour list: the names of the known colours.</summary>
Module MzColorList_Class
    Friend ReadOnly MzColorListComboBox1 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}

    Sub New()
        MzColorListComboBox1.Items.AddRange([Enum].GetNames(GetType(KnownColor)))
    End Sub
End Module
End Namespace
