Friend Module Placeholder
End Module
