''' <summary>
''' Holds assembly-qualified type names as string constants, so designer and serializer types can be
''' named by text.
''' </summary>
Module DesignTimeConstants
    ''' <summary>
    ''' Names the ribbon serializer type together with its full assembly identity.
    ''' </summary>
    Public Const RibbonTypeSerializer As String = _
    "Microsoft.VisualStudio.Tools.Office.Ribbon.Serialization." & _
        "RibbonTypeCodeDomSerializer, Microsoft.VisualStudio.Tools." & _
        "Office.Designer, Version=10.0.0.0, Culture=neutral, " & _
        "PublicKeyToken=b03f5f7f11d50a3a"

    ''' <summary>
    ''' Names only the assembly, with no version, culture or key.
    ''' </summary>
    Public Const RibbonBaseTypeSerializer As String = _
        "System.ComponentModel.Design.Serialization.TypeCodeDomSerializer, " & _
        "System.Design"

    Public Const RibbonDesigner As String = _
    "Microsoft.VisualStudio.Tools.Office.Ribbon.Design.RibbonDesigner, " & _
        "Microsoft.VisualStudio.Tools.Office.Designer, Version=10.0.0.0, " & _
        "Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"
End Module
