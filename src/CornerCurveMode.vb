''' <summary>
''' Specifies the corners that the application should curve.
''' </summary>
<Flags()> _
Public Enum CornerCurveMode
    ''' <summary>
    ''' All corners are square.
    ''' </summary>
    None = 0
    ''' <summary>
    ''' Top left corner is curved.
    ''' </summary>
    TopLeft = 1
    ''' <summary>
    ''' Top right corner is curved.
    ''' </summary>
    TopRight = 2
    ''' <summary>
    ''' Top left and top right corners are curved.
    ''' </summary>
    TopLeft_TopRight = 3
    ''' <summary>
    ''' Bottom left corner is curved.
    ''' </summary>
    BottomLeft = 4
    ''' <summary>
    ''' Top left and bottom left corners are curved.
    ''' </summary>
    TopLeft_BottomLeft = 5
    ''' <summary>
    ''' Top right and bottom left corners are curved.
    ''' </summary>
    TopRight_BottomLeft = 6
    ''' <summary>
    ''' All corners except bottom right are curved.
    ''' </summary>
    TopLeft_TopRight_BottomLeft = 7
    ''' <summary>
    ''' Bottom right corner is curved.
    ''' </summary>
    BottomRight = 8
    ''' <summary>
    ''' Bottom right and top left corners are curved.
    ''' </summary>
    BottomRight_TopLeft = 9
    ''' <summary>
    ''' Bottom right and top right corners are curved.
    ''' </summary>
    BottomRight_TopRight = 10
    ''' <summary>
    ''' All corners except bottom left are curved.
    ''' </summary>
    BottomRight_TopLeft_TopRight = 11
    ''' <summary>
    ''' Bottom right and bottom left corners are curved.
    ''' </summary>
    BottomRight_BottomLeft = 12
    ''' <summary>
    ''' All corners except top right are curved.
    ''' </summary>
    BottomRight_TopLeft_BottomLeft = 13
    ''' <summary>
    ''' All corners except top left are curved.
    ''' </summary>
    BottomRight_TopRight_BottomLeft = 14
    ''' <summary>
    ''' All corners are curved.
    ''' </summary>
    All = 15
End Enum
