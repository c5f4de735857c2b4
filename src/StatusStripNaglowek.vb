''' <summary>
''' Header bar of a window: three labels (left, middle, right), the same pattern as StatusStripInfo.
''' </summary>
Public Class StatusStripNaglowek

End Class
