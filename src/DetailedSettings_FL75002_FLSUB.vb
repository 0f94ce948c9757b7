''' <summary>
''' The Fastlock window that DetailedSettingsFL75002's Fastlock button shows. Nothing says what it
''' holds, and no product opens DetailedSettingsFL75002, so it is an empty window.
''' </summary>
Public Class DetailedSettings_FL75002_FLSUB

End Class
