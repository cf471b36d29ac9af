''' <summary>
''' Two menu layouts: a tree menu or a collapsible sidebar menu.
''' </summary>
Public Enum MenuTypes
    TreeMenu
    CollapsibleSidebarMenu
End Enum
