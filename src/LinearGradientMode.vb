''' <summary>
''' Specifies the direction of a linear gradient.
''' </summary>
Public Enum LinearGradientMode
    ''' <summary>
    ''' Specifies a gradient from left to right.
    ''' </summary>
    Horizontal
    ''' <summary>
    ''' Specifies a gradient from top to bottom.
    ''' </summary>
    Vertical
    ''' <summary>
    ''' Specifies a gradient in the forward diagonal direction. For example, the 
    ''' color at the upper-left corner is to the color at the upper-right corner to
    ''' the color at the lower-left corner.
    ''' </summary>
    ForwardDiagonal
    ''' <summary>
    ''' Specifies a gradient in the backward diagonal direction. For example, the 
    ''' color at the upper-right corner is to the color at the upper-left corner to
    ''' the color at the lower-right corner.
    ''' </summary>
    BackwardDiagonal

    ''' <summary>
    ''' No gradient
    ''' </summary>
    None
End Enum
