''' <summary>
''' Compound-pen band offsets that LineShape's Double style draws as two stripes.
''' </summary>
Class Constant
    Public Shared ReadOnly DOUBLE_COMPOUND() As Single = {0, 0.35!, 0.65!, 1}
End Class
