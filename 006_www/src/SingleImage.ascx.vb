' Shows a single image with a title and description. The language, title text, title CSS, title
' position and tooltip mode are kept in hidden fields as text. Title position and tooltip mode are
' enums stored as their integer values, and Page_Load seeds them with Top and SingleShow when they
' are empty. Page_Load then applies the tooltip mode, substitutes nopic.jpg for an empty image URL
' and copies the title into both title labels. The Visible functions report which parts apply to
' the current settings.
Imports System.Web.UI
Imports Persia

Partial Public Class SingleImage
    Inherits System.Web.UI.UserControl


    ''' <summary>
    ''' These numeric values are what gets written to the hidden fields and parsed back from them.
    ''' </summary>
    Public Enum TitleMode
        Top = 0
        Bottom = 1
    End Enum
    Public Enum TooltipModex
        SingleShow = 0
        OnTheElements = 1
    End Enum

    Public Property language() As String
        Get
            Return HiddenFieldlanguage.Value
        End Get

        Set(ByVal value As String)
            HiddenFieldlanguage.Value = value

        End Set
    End Property
    Public Property TitlePosision() As TitleMode

        Get
         
            ' CInt throws on empty or non-numeric text, so this read needs Page_Load to have
            ' stored 0 when the field was empty.
            Return CInt(HiddenFieldTitlePossision.Value)
        End Get
        Set(ByVal value As TitleMode)
            HiddenFieldTitlePossision.Value = CInt(value)
        End Set
    End Property
    Public Property Title() As String

        Get
            Return HiddenFieldTitle.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldTitle.Value = value
        End Set
    End Property
    Public Property TitleCSS() As String

        Get
            Return HiddenFieldTitleCSS.Value
        End Get
        Set(ByVal value As String)
            HiddenFieldTitleCSS.Value = value
        End Set
    End Property
    ''' <summary>
    ''' The image CSS, description and URL are held directly on the controls, not in hidden fields.
    ''' </summary>
    Public Property ImageCSS() As String

        Get
            Return Image1.CssClass
        End Get
        Set(ByVal value As String)
            Image1.CssClass = value
        End Set
    End Property

    Public Property ToolTipMod() As TooltipModex
        Get
            ' CInt fails on empty text, so Page_Load seeds 0 (SingleShow) before this is read.
            Return CInt(HiddenFieldToolTip.Value)
        End Get
        Set(ByVal value As TooltipModex)
            HiddenFieldToolTip.Value = CInt(value)
        End Set
    End Property
    Public Property DescriptionText() As String
        Get
            Return LabelDescription.Text
        End Get
        Set(ByVal value As String)
            LabelDescription.Text = value
        End Set
    End Property
    Public Property ImageURL() As String
        Get
            Return Image1.ImageUrl
        End Get
        Set(ByVal value As String)
            Image1.ImageUrl = value
        End Set
    End Property
    Public Function TitleCSSx()
        Return TitleCSS
    End Function

    ''' <summary>
    ''' True only for SingleShow. OnTheElements, or any other stored number, gives False.
    ''' </summary>
    Public Function DescriptionVisible() As Boolean
        If ToolTipMod = TooltipModex.SingleShow Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' A stored number other than 0 or 1 falls into the empty Else, so the function returns its
    ''' default False. TopLabelVisible behaves the same way, so in that case neither label reports
    ''' visible.
    ''' </summary>
    Public Function BottomLabelVisible() As Boolean

        If TitlePosision = TitleMode.Top Then
            BottomLabelVisible = False
        ElseIf TitlePosision = TitleMode.Bottom Then
            BottomLabelVisible = True
        Else

        End If

    End Function

    Public Function TopLabelVisible() As Boolean

        If TitlePosision = TitleMode.Top Then
            TopLabelVisible = True
        ElseIf TitlePosision = TitleMode.Bottom Then
            TopLabelVisible = False
        Else

        End If
    End Function


    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LiteralPageDirection.Text = GetGlobalResourceObject("Content_" & HiddenFieldlanguage.Value, "Diraction")

        ' Seeding here is what lets the ToolTipMod and TitlePosision reads further down succeed on
        ' a first request.
        If String.IsNullOrEmpty(HiddenFieldTitlePossision.Value) Then
            HiddenFieldTitlePossision.Value = CInt(TitleMode.Top)
        End If
        If String.IsNullOrEmpty(HiddenFieldToolTip.Value) Then
            HiddenFieldToolTip.Value = CInt(TooltipModex.SingleShow)
        End If
        ' OnTheElements copies the description into the tooltips of both labels and the image,
        ' then hides the description label. SingleShow shows the label, and any other value
        ' changes nothing.
        If ToolTipMod = TooltipModex.OnTheElements Then
            LabelTopTitle.ToolTip = DescriptionText
            LabelBottomTitle.ToolTip = DescriptionText
            Image1.ToolTip = DescriptionText
            LabelDescription.Visible = False
        ElseIf ToolTipMod = TooltipModex.SingleShow Then
            LabelDescription.Visible = True
        Else

        End If
        ' An empty URL becomes the relative nopic.jpg, the same fallback NewsDetails uses.
        If String.IsNullOrEmpty(ImageURL()) Then
            Image1.ImageUrl = "nopic.jpg"
        End If
        ' Both labels always receive the title. The position setting only changes what
        ' TopLabelVisible and BottomLabelVisible return.
        LabelTopTitle.Text = Title
        LabelBottomTitle.Text = Title
    End Sub

  
End Class
