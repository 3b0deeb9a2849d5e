''' <summary>
''' Where a preview goes: into the engine's PreviewControl (when one is set), or into the report
''' library's own preview window.
''' </summary>
Public Enum PreviewMode
    PreviewControl
    Window
End Enum
