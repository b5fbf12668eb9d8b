' Shows a check mark, an X or nothing as the control's background image, chosen through
' DisplayedIcon. CheckImage and XImage hold custom images; when either is unset, the setter falls
' back to the first or second image of img1.
Imports System.ComponentModel

Public Class CheckOrX

    <Description("Specifies whether to show the check or the x."), Category("Design"), DefaultValue(32)> _
    Public Enum CheckOrXType
        Check
        X
        None
    End Enum

    Private _DiplayedIcon As CheckOrXType = CheckOrXType.None
    <Description("Specifies the Icon to display"), Category("Design")> _
    Public Property DisplayedIcon() As CheckOrXType
        Get
            Return _DiplayedIcon
        End Get
        Set(ByVal value As CheckOrXType)
            _DiplayedIcon = value
            Select Case value
                Case CheckOrXType.Check
                    ' The fallback is stored in the field, so CheckImage then returns it and later
                    ' switches reuse it instead of reading img1 again.
                    If _checkImage Is Nothing Then _checkImage = img1.Images(0)
                    MyBase.BackgroundImage = _checkImage
                Case CheckOrXType.X
                    If _xImage Is Nothing Then _xImage = img1.Images(1)
                    MyBase.BackgroundImage = _xImage
                Case CheckOrXType.None
                    MyBase.BackgroundImage = Nothing
            End Select
            Me.Refresh()
        End Set
    End Property

    Private _checkImage As Image
    <Category("Design"), Description("Specifies the image to use for the Check.")> _
    Public Property CheckImage() As Image
        Get
            Return _checkImage
        End Get
        Set(ByVal value As Image)
            ' Only stores the image; it appears on the next DisplayedIcon assignment.
            _checkImage = value
        End Set
    End Property

    Private _xImage As Image
    <Category("Design"), Description("Specifies the image to use for the X.")> _
    Public Property XImage() As Image
        Get
            Return _xImage
        End Get
        Set(ByVal value As Image)
            _xImage = value
        End Set
    End Property

End Class
