' Draws the front and back faces of a printable flash card onto a Graphics surface in points, from
' a card rectangle given in inches, with proportions set by ratio properties whose setters raise
' CardRedrawNeeded. Each face fills the area inside the gutter with white and draws a coloured
' stripe turned along one edge (left on the front, right on the back). It then draws images or
' difficulty text, the body text, crop marks and an optional border. Text goes through a small
' markup pipeline: Parse builds styled, measured TextChunk objects, Place wraps and positions them
' with Adjust aligning each row, and PutText draws them. Parse, Place and Adjust share the Chunks
' field, so Place must follow the Parse of the same text, and each Parse discards the previous
' layout.
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Public Class Flashcard
    ''' <summary>
    ''' Shared layout state: Parse clears and refills this collection and returns it, Place and
    ''' Adjust then write rows and positions into its items, and PutText draws from it. Each Parse,
    ''' PutText or GetHeight call replaces what an earlier call left here. Collection indexes start
    ''' at 1.
    ''' </summary>
    Private Chunks As New Collection ' TextChunk objects
    ''' <summary>
    ''' Gap in points added after a chunk with no trailing space, that is between pieces of one word
    ''' split by tags; the default -1 pulls such pieces one point closer than their measured widths.
    ''' </summary>
    Private mInterChunkSpace As Single = -1
    '*******Exposed Proprerties for which a card rebuild is necassary
    Private mGraphicToHeightRatio As Single = 0.15
    Private mLogoToHeightRatio As Single = 0.15
    Private mStripeToWidthRatio As Single = 0.1
    ''' <summary>
    ''' Gutter and bleed are fractions of the card width even where they offset vertically, so on a
    ''' 3 by 2 inch card the 0.02 gutter is 0.06 inch, 4.32 points, on every side.
    ''' </summary>
    Private mGutterToWidthRatio As Single = 0.02
    Private mBleedToWidthRatio As Single = 0.02
    ''' <summary>
    ''' Body font size in points is this fraction of the card height times 72: 72 * 2 * 0.05 = 7.2
    ''' points on a 2 inch tall card.
    ''' </summary>
    Private mBodyFontToCardRatio As Single = 0.05
    ''' <summary>
    ''' Stripe and difficulty fonts are sized from the stripe width: 72 * 0.25 * 0.1 * 3 = 5.4
    ''' points on a 3 inch wide card.
    ''' </summary>
    Private mStripeFontToStripeHeight As Single = 0.25
    Private mSourceFontToCardHeight As Single = 0.04

    Private mStripeColor As Color = Color.Green
    Private mLogo As Image
    Private mSubjectImage As Image
    Private mFrontFont As String = "Whitney-Medium"
    Private mStripeFont As String = "Whitney-Semibold"
    Private mBackFont As String = "Whitney-Medium"
    Private mSourceFont As String = "Whitney-Medium"
    Private mDiffFont As String = "Whitney-Bold"
    Private mShowBorder As Boolean = True
    Private mShowCropMarks As Boolean = True
    ''' <summary>
    ''' The word gap is WordSpacing / 10 points, so the default 20 puts 2 points after each chunk
    ''' that ends a word.
    ''' </summary>
    Private mWordSpacing As Single = 20
    '********************************
    Public Event ImageMade(ByVal Pic As Image)
    ''' <summary>
    ''' Raised only by the StripeFontToStripeHeight setter, carrying the new ratio.
    ''' </summary>
    Public Event StripeFontRatioChanged(ByVal Value As Single)
    ''' <summary>
    ''' Raised by each property setter in the region below; the class itself draws only when
    ''' PrintFront or PrintBack is called.
    ''' </summary>
    Public Event CardRedrawNeeded()
    ''' <summary>
    ''' Raised by PutText with the freshly parsed collection, before Place has assigned rows and
    ''' positions.
    ''' </summary>
    Public Event ShowChunks(ByVal Chunks As Collection)
#Region " Exposed Properties of the Flashcard"
    Public Property GraphicToHeightRatio() As Single
        Get
            Return mGraphicToHeightRatio
        End Get
        Set(ByVal value As Single)
            mGraphicToHeightRatio = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property LogoToHeightRatio() As Single
        Get
            Return mLogoToHeightRatio
        End Get
        Set(ByVal value As Single)
            mLogoToHeightRatio = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property StripeFontToStripeHeight() As Single
        Get
            Return mStripeFontToStripeHeight
        End Get
        Set(ByVal value As Single)
            mStripeFontToStripeHeight = value
            ' Reports the new ratio on its own event ahead of the general redraw notice.
            RaiseEvent StripeFontRatioChanged(value)
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property SourceFontToCardHeight() As Single
        Get
            Return mSourceFontToCardHeight
        End Get
        Set(ByVal value As Single)
            mSourceFontToCardHeight = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property BodyFontToCardRatio() As Single
        Get
            Return mBodyFontToCardRatio
        End Get
        Set(ByVal value As Single)
            mBodyFontToCardRatio = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property StripeToWidthRatio() As Single
        Get
            Return mStripeToWidthRatio
        End Get
        Set(ByVal value As Single)
            mStripeToWidthRatio = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property InterChunkSpace() As Single
        Get
            Return mInterChunkSpace
        End Get
        Set(ByVal value As Single)
            mInterChunkSpace = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property WordSpacing() As Single
        Get
            Return mWordSpacing
        End Get
        Set(ByVal value As Single)
            mWordSpacing = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property ShowCropMarks() As Boolean
        Get
            Return mShowCropMarks
        End Get
        Set(ByVal value As Boolean)
            mShowCropMarks = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property ShowBorder() As Boolean
        Get
            Return mShowBorder
        End Get
        Set(ByVal value As Boolean)
            mShowBorder = value
            RaiseEvent CardRedrawNeeded()
        End Set
    End Property
    Public Property FrontFont() As String
        Get
            Return mFrontFont
        End Get
        Set(ByVal value As String)
            ' Unlike the ratio setters above, this one and the setters after it raise
            ' CardRedrawNeeded before storing the value, so a handler reading the property during
            ' the event sees the previous value.
            RaiseEvent CardRedrawNeeded()
            mFrontFont = value
        End Set
    End Property
    Public Property StripeFont() As String
        Get
            Return mStripeFont
        End Get
        Set(ByVal value As String)
            RaiseEvent CardRedrawNeeded()
            mStripeFont = value
        End Set
    End Property
    Public Property BackFont() As String
        Get
            Return mBackFont
        End Get
        Set(ByVal value As String)
            RaiseEvent CardRedrawNeeded()
            mBackFont = value
        End Set
    End Property
    Public Property SourceFont() As String
        Get
            Return mSourceFont
        End Get
        Set(ByVal value As String)
            RaiseEvent CardRedrawNeeded()
            mSourceFont = value
        End Set
    End Property
    Public Property DiffFont() As String
        Get
            Return mDiffFont
        End Get
        Set(ByVal value As String)
            RaiseEvent CardRedrawNeeded()
            mDiffFont = value
        End Set
    End Property
    Public Property Logo() As Image
        Get
            Return mLogo
        End Get
        Set(ByVal value As Image)
            RaiseEvent CardRedrawNeeded()
            mLogo = value
        End Set
    End Property
    Public Property SubjectImage() As Image
        Get
            Return mSubjectImage
        End Get
        Set(ByVal value As Image)
            RaiseEvent CardRedrawNeeded()
            mSubjectImage = value
        End Set
    End Property
    Public Property StripeColor() As Color
        Get
            Return mStripeColor
        End Get
        Set(ByVal value As Color)
            RaiseEvent CardRedrawNeeded()
            mStripeColor = value
        End Set
    End Property
    Public Property GutterToWidthRatio() As Single
        Get
            Return mGutterToWidthRatio
        End Get
        Set(ByVal value As Single)
            RaiseEvent CardRedrawNeeded()
            mGutterToWidthRatio = value
        End Set
    End Property
    Public Property BleedToWidthRatio() As Single
        Get
            Return mBleedToWidthRatio
        End Get
        Set(ByVal value As Single)
            RaiseEvent CardRedrawNeeded()
            mBleedToWidthRatio = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Draws the front face: white page, logo bottom right, subject image top right, a stripe up
    ''' the left edge carrying the stripe text, the prompt centred between image and logo, then crop
    ''' marks and border. CardLoc is in inches, since every coordinate taken from it is scaled by 72
    ''' into the points that GSet makes the page unit.
    ''' </summary>
    Public Sub PrintFront(ByVal g As Graphics, ByVal CardLoc As RectangleF, ByVal stripe As String, ByVal prompt As String)
        ' Font(name, size, style) without a unit measures in points, matching the page unit.
        Dim StripeFont As New Font(mStripeFont, 72 * mStripeFontToStripeHeight * mStripeToWidthRatio * CardLoc.Width, FontStyle.Regular)
        Dim BodyFont As New Font(mFrontFont, 72 * CardLoc.Height * mBodyFontToCardRatio, System.Drawing.FontStyle.Bold, GraphicsUnit.Point)
        Dim FrameP As New Pen(Color.Black, 0.25)
        prompt = NoChr(prompt)
        ' The prompt must be non-empty after NoChr, because Substring(0, 1) throws on an empty
        ' string.
        prompt = prompt.Substring(0, 1).ToUpper & prompt.Substring(1) 'Always capitalize first letter
        stripe = NoChr(stripe)
        GSet(g)

        ' The card minus the gutter on every side; a 3 by 2 inch card gives a 207.36 by 135.36
        ' point page starting 4.32 points in.
        Dim PageRect As New RectangleF((CardLoc.Left + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Top + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Width - 2 * mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Height - 2 * mGutterToWidthRatio * CardLoc.Width) * 72)
        g.FillRectangle(Brushes.White, PageRect)
        Dim LogoHeight = CInt(72 * mLogoToHeightRatio * CardLoc.Height)
        Dim LogoWidth = If(mLogo Is Nothing, 0, CInt(LogoHeight * Logo.Width / Logo.Height))
        ' The logo sits in the bottom-right corner inside gutter and bleed, its width kept to the
        ' image's aspect ratio (0 without a logo); for a 2 inch card and ratio 0.15 the height is
        ' CInt(21.6) = 22 points.
        Dim LogoRect As New RectangleF(72 * (CardLoc.Left + CardLoc.Width * (1 - mBleedToWidthRatio - mGutterToWidthRatio)) - LogoWidth, 72 * (CardLoc.Top + CardLoc.Height - CardLoc.Width * (mBleedToWidthRatio + mGutterToWidthRatio)) - LogoHeight, LogoWidth, LogoHeight)
        If Not mLogo Is Nothing Then g.DrawImage(mLogo, LogoRect)
        ' Assigning through the property stores the default resource for later calls and raises
        ' CardRedrawNeeded.
        If SubjectImage Is Nothing Then SubjectImage = My.Resources.DefaultSubject
        Dim D As Single
        Dim W As Single

        ' The subject image is D points tall with its width kept to the image's aspect ratio, and
        ' sits top right inside gutter and bleed; on a 2 inch tall card D = 72 * 0.15 * 2 = 21.6.
        D = 72 * mGraphicToHeightRatio * CardLoc.Height
        W = D * SubjectImage.Width / SubjectImage.Height
        Dim SubjectRect As New RectangleF(72 * (CardLoc.Left + CardLoc.Width * (1 - mBleedToWidthRatio - mGutterToWidthRatio)) - W, 72 * (CardLoc.Top + CardLoc.Width * (mBleedToWidthRatio + mGutterToWidthRatio)), W, D)
        g.DrawImage(SubjectImage, SubjectRect)

        ' Print StripeFont

        GSet(g)
        ' Moves the origin to the bottom-left corner of PageRect and turns the axes a quarter
        ' turn, so local X runs up the left edge and local Y runs into the card; the GSet just
        ' before makes this start from the untransformed page.
        g.TranslateTransform((CardLoc.Left + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Top + mGutterToWidthRatio * CardLoc.Width) * 72 + PageRect.Height)
        g.RotateTransform(-90)

        ' The stripe spans the whole page height and is bleed plus stripe deep: (0.02 + 0.1) * 3 *
        ' 72 = 25.92 points on a 3 inch card, rounded to 26 by the Integer Rectangle.
        Dim BR As Rectangle = New Rectangle(0, 0, PageRect.Height, (mBleedToWidthRatio * CardLoc.Width + mStripeToWidthRatio * CardLoc.Width) * 72)
        Dim SBrush As New SolidBrush(mStripeColor)
        g.FillRectangle(SBrush, BR)
        '*********************************************
        Dim tRectangle As New Rectangle(mBleedToWidthRatio * CardLoc.Width * 72, 0, PageRect.Height - 2 * mBleedToWidthRatio * CardLoc.Width * 72, (mBleedToWidthRatio + mStripeToWidthRatio) * CardLoc.Width * 72)
        PutText(g, StripeFont, stripe, HorizontalAlignment.Center, VerticalAlignment.Middle, tRectangle)

        ' Print BodyFont
        GSet(g)
        ' The body box starts past gutter, stripe and three bleeds and runs from the subject
        ' image's bottom to the logo's top, so it depends on SubjectRect and LogoRect computed
        ' above.
        Dim LM As Integer = (CardLoc.Left + (mGutterToWidthRatio + 3 * mBleedToWidthRatio + mStripeToWidthRatio) * CardLoc.Width) * 72
        Dim BL As New RectangleF(LM, SubjectRect.Bottom, (CardLoc.Width - (4 * mBleedToWidthRatio + 2 * mGutterToWidthRatio + mStripeToWidthRatio) * CardLoc.Width) * 72, LogoRect.Top - SubjectRect.Bottom)
        PutText(g, BodyFont, prompt, HorizontalAlignment.Center, VerticalAlignment.Middle, BL)
        ' Clears any transform again so crop marks and border are drawn in plain page coordinates.
        GSet(g)

        '*******************************
        ' PrintCropMarks
        DrawCropMarks(g, CardLoc)

        ' Print Border
        Dim BorderPen As Pen = New Pen(Color.LightGray, 1)
        If mShowBorder Then
            g.DrawRectangle(BorderPen, PageRect.Left, PageRect.Top, PageRect.Width, PageRect.Height)
        End If
        ' Disposes every GDI object created above; the Graphics comes from the caller and is left
        ' open.
        StripeFont.Dispose()
        BodyFont.Dispose()
        FrameP.Dispose()
        SBrush.Dispose()
        BorderPen.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the back face: white page, a stripe down the right edge with the stripe text in proper
    ''' case, the difficulty text at the stripe's foot, then the prompt with a short rule under it
    ''' and the source beneath, both left aligned and centred together as one block, then crop marks
    ''' and border.
    ''' </summary>
    Public Sub PrintBack(ByVal g As Graphics, ByVal CardLoc As RectangleF, ByVal stripe As String, ByVal prompt As String, ByVal source As String, ByVal Difficulty As String)


        Dim StripeFont As New Font(mStripeFont, 72 * mStripeFontToStripeHeight * mStripeToWidthRatio * CardLoc.Width, FontStyle.Regular)
        Dim BodyFont As New Font(mBackFont, 72 * CardLoc.Height * mBodyFontToCardRatio, System.Drawing.FontStyle.Regular, GraphicsUnit.Point)
        Dim SourceFont As New Font(mSourceFont, 72 * CardLoc.Height * mSourceFontToCardHeight, System.Drawing.FontStyle.Regular, GraphicsUnit.Point)
        ' Same size as the stripe font, but bold.
        Dim DFont As New Font(mDiffFont, 72 * CardLoc.Width * mStripeFontToStripeHeight * mStripeToWidthRatio, FontStyle.Bold, GraphicsUnit.Point)
        ' Measured in points, the unit every length below is in.
        GSet(g)
        ' DifSz.Height later shortens the stripe text box so the stripe text leaves room for the
        ' difficulty text at the stripe's foot.
        Dim DifSz = g.MeasureString(Difficulty, DFont)
        ' Each occurrence of this symbol tag is turned into the chr tag in all three strings
        ' before NoChr runs.
        stripe = Replace(stripe, "<sym-Symbol-F0BE>", "<chr8212>")
        prompt = Replace(prompt, "<sym-Symbol-F0BE>", "<chr8212>")
        source = Replace(source, "<sym-Symbol-F0BE>", "<chr8212>")
        stripe = NoChr(stripe)
        prompt = NoChr(prompt)
        prompt = prompt.Substring(0, 1).ToUpper & prompt.Substring(1) 'Always capitalize first letter
        source = NoChr(source)
        ' Unlike the prompt, an empty source is allowed; GetHeight then returns 0 and SourceHeight
        ' is 4.
        If source.Length > 0 Then source = source.Substring(0, 1).ToUpper() & source.Substring(1)
        ' Create CardRectangle
        Dim PageRect As New RectangleF((CardLoc.Left + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Top + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Width - 2 * mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Height - 2 * mGutterToWidthRatio * CardLoc.Width) * 72)

        GSet(g)
        g.FillRectangle(Brushes.White, PageRect)

        ' Parse prompt 
        Dim BL As New RectangleF((CardLoc.Left + (mGutterToWidthRatio + mBleedToWidthRatio) * CardLoc.Width) * 72, (CardLoc.Top + (mGutterToWidthRatio + mBleedToWidthRatio) * CardLoc.Width) * 72, (CardLoc.Width - (mStripeToWidthRatio + 3 * mBleedToWidthRatio + 2 * mGutterToWidthRatio) * CardLoc.Width) * 72, (CardLoc.Height - (2 * mGutterToWidthRatio + 2 * mBleedToWidthRatio) * CardLoc.Width) * 72)
        ' Heights come from a trial layout by GetHeight at the width of BL, which starts inside
        ' gutter and bleed and leaves room on the right for the stripe; each adds 4 points of
        ' padding. GetHeight overwrites Chunks, which does no harm because PutText parses again.
        Dim ptHeight As Single = 4 + GetHeight(g, BodyFont, prompt, BL)
        Dim SourceHeight As Single = 4 + GetHeight(g, SourceFont, source, BL)
        ' With BL.Height 120, ptHeight 40 and SourceHeight 20, PT is BL.Top + 25 and SL below is
        ' BL.Top + 70; when the block is taller than BL, PT moves above BL.Top.
        Dim PT As Single = BL.Top + 0.5 * (BL.Height - (ptHeight + SourceHeight + 10)) ' Place Prompt and Source Text Vertically 
        Dim SL As Single = PT + ptHeight + 5
        ' Print StripeFont
        GSet(g)
        ' Origin at the top-right corner of PageRect, turned a quarter turn the other way from the
        ' front, so local X runs down the right edge and local Y runs into the card.
        g.TranslateTransform(PageRect.Width + (CardLoc.Left + mGutterToWidthRatio * CardLoc.Width) * 72, (CardLoc.Top + mGutterToWidthRatio * CardLoc.Width) * 72)
        g.RotateTransform(90)
        Dim BR As Rectangle = New Rectangle(0, 0, PageRect.Height, (mStripeToWidthRatio * CardLoc.Width + mBleedToWidthRatio * CardLoc.Width) * 72)
        Dim SBrush As New SolidBrush(mStripeColor)
        g.FillRectangle(SBrush, BR)

        ' The stripe text box starts one bleed from the top and ends one bleed plus the difficulty
        ' text height before the bottom.
        BR = New Rectangle(72 * mBleedToWidthRatio * CardLoc.Width, 0, (PageRect.Height - 2 * 72 * mBleedToWidthRatio * CardLoc.Width - DifSz.Height), (mStripeToWidthRatio + mBleedToWidthRatio) * CardLoc.Width * 72)
        ' vbProperCase capitalizes the first letter of each word and lowercases the rest.
        PutText(g, StripeFont, StrConv(stripe, vbProperCase), HorizontalAlignment.Center, VerticalAlignment.Middle, BR)

        ' Print Difficulty
        '*********************************************
        GSet(g)
        Dim DSize As SizeF = g.MeasureString(Difficulty, DFont)
        ' Centres the difficulty text on the middle of the bleed plus stripe column, at 1 - gutter
        ' - (bleed + stripe) / 2 of the width: 0.92 of a 3 inch card, 198.72 points from its left,
        ' minus half the text width.
        Dim DLoc As Integer = 72 * (CardLoc.Left + CardLoc.Width * (1 - mGutterToWidthRatio - (mBleedToWidthRatio + mStripeToWidthRatio) / 2)) - DSize.Width / 2
        ' Its bottom sits gutter plus bleed above the card's bottom edge, both measured from the
        ' card width as on the other sides.
        Dim DTop As Integer = 72 * (CardLoc.Bottom - CardLoc.Width * (mGutterToWidthRatio + mBleedToWidthRatio)) - DSize.Height
        g.DrawString(Difficulty, DFont, Brushes.Black, DLoc, DTop)
        GSet(g)
        '********************************************************
        ' Print Prompt
        Dim pRect As New RectangleF(BL.Left, PT, BL.Width, ptHeight)
        PutText(g, BodyFont, prompt, HorizontalAlignment.Left, VerticalAlignment.Middle, pRect)
        ' The rule starts at the prompt's left edge one point below its box, and its end does not
        ' follow BL.Width.
        Dim point1 As New PointF(BL.Left, PT + ptHeight + 1)
        Dim point2 As New PointF(BL.Left + 113, PT + ptHeight + 1) ' Hard coded decimal line length
        Dim FrameP = New Pen(Color.Black, 0.75)
        g.DrawLine(FrameP, point1, point2)

        ' PrintSource
        Dim SRect As New RectangleF(BL.Left, SL, BL.Width, SourceHeight)
        PutText(g, SourceFont, source, HorizontalAlignment.Left, VerticalAlignment.Top, SRect, True)
        '*******************************
        ' PrintCropMarks
        DrawCropMarks(g, CardLoc)
        ' Print Border
        Dim BorderPen As Pen = New Pen(Color.LightGray, 1)
        If mShowBorder Then
            g.DrawRectangle(BorderPen, PageRect.Left, PageRect.Top, PageRect.Width, PageRect.Height)
        End If
        StripeFont.Dispose()
        BodyFont.Dispose()
        SourceFont.Dispose()
        DFont.Dispose()
        SBrush.Dispose()
        FrameP.Dispose()
        BorderPen.Dispose()
    End Sub
    ''' <summary>
    ''' Parses Text into Chunks, lays them out in LocRect with Place, then draws each chunk. Drawing
    ''' recomputes X along each row from the aligned X of its first chunk, advancing by the same
    ''' measured width and spacing that Place used, so drawn positions match the layout. Empty text
    ''' draws nothing and leaves Chunks as it was.
    ''' </summary>
    Private Sub PutText(ByVal g As Graphics, ByVal PFont As Font, ByVal Text As String, ByVal HAlign As HorizontalAlignment, ByVal VAlign As VerticalAlignment, ByVal LocRect As RectangleF, Optional ByVal Show As Boolean = False)
        ' Moves a period or comma from after a closing italic tag to before it, so the mark joins
        ' the italic word's chunk instead of forming a chunk of its own after the tag.
        If InStr(Text, "</i>.") > 0 Then Text = Replace(Text, "</i>.", ".</i>")
        If InStr(Text, "</i>,") > 0 Then Text = Replace(Text, "</i>,", ",</i>")
        If Text.Length > 0 Then
            Chunks = Parse(Text, PFont)
            RaiseEvent ShowChunks(Chunks)
            Dim FrameP = New Pen(Color.PaleGoldenrod, 0.001)
            If Chunks.Count > 0 Then
                Place(g, LocRect, HAlign, VAlign)
                Dim CurrentRow As Integer = -1
                Dim CurX As Single = 0
                For Each TChunk As TextChunk In Chunks
                    ' A new row resets CurX to the aligned start that Place and Adjust gave its
                    ' first chunk.
                    If Not CurrentRow = TChunk.TextRow Then CurX = TChunk.X
                    Dim cFont = New Font(TChunk.Family, TChunk.Size, TChunk.FontStyle, GraphicsUnit.Point)
                    Dim Pen1 = New Pen(Color.Gray, 0.1)
                    ' Width from this Graphics in points, including the padding MeasureString
                    ' adds, unlike the ink width held in RectangleF.
                    Dim SizeF = g.MeasureString(TChunk.Text, cFont)
                    If TChunk.Symbol Then
                        ' With the factor 0 this leaves CurX unchanged, so symbol chunks are drawn
                        ' at the same place as other chunks.
                        CurX = CurX - 0 * (SizeF.Width - TChunk.RectangleF.Width)
                        g.DrawString(TChunk.Text, cFont, Brushes.Black, CurX, TChunk.Y)
                    Else
                        g.DrawString(TChunk.Text, cFont, Brushes.Black, CurX, TChunk.Y)
                    End If
                    If TChunk.TrailingSpace Then
                        CurX += SizeF.Width + mWordSpacing / 10
                    Else
                        ' Pieces of one word split by tags advance as Place laid them out, by
                        ' InterChunkSpace and no word gap, so they sit close together.
                        CurX += SizeF.Width + mInterChunkSpace
                    End If
                    CurrentRow = TChunk.TextRow
                    cFont.Dispose()
                    Pen1.Dispose()
                Next
            End If
            FrameP.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Wraps chunks into rows greedily: a chunk starts a new row when its ink width would pass the
    ''' rectangle's width or when it is marked EndOfLine. Each row is aligned by Adjust as soon as
    ''' it closes, the last one after the loop. Every row then gets one line pitch, taken from the
    ''' tallest chunk in the last row, and all rows shift down by VAlign. Runs once per Parse, since
    ''' Y is added to.
    ''' </summary>
    Private Sub Place(ByVal g As Graphics, ByVal PlaceRectangle As RectangleF, ByVal HAlign As HorizontalAlignment, ByVal VAlign As VerticalAlignment)
        Dim TRow As Integer = 0 'Text rows, starting at top
        Dim X As Single = 0
        For Each TChunk As TextChunk In Chunks
            ' X already includes the gap after the previous chunk. A chunk wider than the
            ' rectangle still takes a row alone; if it is the first chunk, row 0 stays empty.
            If X + TChunk.RectangleF.Width > PlaceRectangle.Width Or TChunk.EndOfLine Then
                Adjust(PlaceRectangle, TRow, X, HAlign)
                TRow += 1
                X = 0
            End If
            TChunk.TextRow = TRow
            TChunk.X = X

            ' The advance uses the full measured string width, while the wrap test above uses the
            ' ink width from SMeasure.
            Dim cFont = New Font(TChunk.Family, TChunk.Size, TChunk.FontStyle, GraphicsUnit.Point)
            Dim Pen1 = New Pen(Color.Gray, 0.1)
            Dim SizeF = g.MeasureString(TChunk.Text, cFont)
            X += SizeF.Width
            cFont.Dispose()
            Pen1.Dispose()

            ' After a word the gap is WordSpacing / 10, 2 points by default; between pieces of one
            ' word it is InterChunkSpace.
            If TChunk.TrailingSpace Then
                X += mWordSpacing / 10
            Else
                X += mInterChunkSpace
            End If
        Next
        Adjust(PlaceRectangle, TRow, X, HAlign)

        Dim NextY As Single = 0
        For Each TChunk As TextChunk In Chunks
            ' NextY is the tallest ink-box height among last-row chunks only, and serves as the
            ' line pitch of every row.
            If TChunk.TextRow = TRow AndAlso TChunk.RectangleF.Height > NextY Then
                NextY = TChunk.RectangleF.Height
            End If
        Next
        ' Now TRow contains total number of lines in text on card. NextY is height of each line
        Dim LastChunk As TextChunk = Chunks.Item(Chunks.Count)
        ' Free height after 4 points of padding and all rows: a 100 point box with 3 rows of 20
        ' leaves 36, so Middle shifts by 18 and Bottom by 36. Overflowing text makes this negative
        ' and moves the text above the box.
        Dim SpaceBelow As Integer = PlaceRectangle.Height - 4 - (LastChunk.TextRow + 1) * NextY
        Dim Vshift As Integer = 0
        Select Case VAlign
            Case VerticalAlignment.Top
                Vshift = 0
            Case VerticalAlignment.Middle
                Vshift = SpaceBelow \ 2
            Case VerticalAlignment.Bottom
                Vshift = SpaceBelow
        End Select
        For Each TChunk As TextChunk In Chunks
            ' Adds to Y, which already holds the subscript or superscript offset from Parse, plus
            ' one point below the rectangle's top.
            TChunk.Y += 1 + PlaceRectangle.Top + TChunk.TextRow * NextY + Vshift
        Next
    End Sub
    ''' <summary>
    ''' Shifts every chunk on Row from row-relative X to page X according to HAlign. X is the row's
    ''' advance width, including the gap after its last chunk, rounded to Integer by the parameter.
    ''' For Center with width 200 and a row of 150 each chunk moves by Left + 24; Right keeps 10
    ''' points clear of the right edge.
    ''' </summary>
    Private Sub Adjust(ByVal PlaceRectangle As RectangleF, ByVal Row As Integer, ByVal X As Integer, ByVal HAlign As HorizontalAlignment)
        For Each TChunk As TextChunk In Chunks
            If TChunk.TextRow = Row Then
                Select Case HAlign
                    Case HorizontalAlignment.Left
                        TChunk.X += PlaceRectangle.Left
                    Case HorizontalAlignment.Center
                        TChunk.X += -1 + PlaceRectangle.Left + (PlaceRectangle.Width - X) / 2
                    Case HorizontalAlignment.Right
                        TChunk.X += PlaceRectangle.Left + (PlaceRectangle.Width - X) - 10
                End Select
            End If
        Next
    End Sub
    ''' <summary>
    ''' Turns marked-up text into styled TextChunk objects in three passes: split on spaces into
    ''' words, split each word around its tags, then walk the pieces keeping bold, italic,
    ''' underline, superscript, subscript and break state, emitting one measured chunk per piece
    ''' that yields text. The result is the shared Chunks collection, cleared first, so any earlier
    ''' layout is lost.
    ''' </summary>
    Public Function Parse(ByVal Tar As String, ByVal PFont As Font) As Collection
        Dim tChunks As New Collection
        Dim Bold As Boolean
        Dim UnderLine As Boolean
        Dim ItalicFlag As Boolean
        Dim tStyle As FontStyle
        Dim Super As Boolean
        Dim Sub1 As Boolean
        Dim SymbolFlag As Boolean
        Dim tList As Collection
        Dim BreakLine As Boolean
        Dim tString As String
        ' Runs of spaces give empty pieces, which are dropped; every word chunk starts with both
        ' space flags set.
        Dim Words As String() = Tar.Split(New [Char]() {" "c})
        Dim Word As String
        For Each Word In Words
            If Word.Length > 0 Then
                Dim Chunk As New TextChunk(Word, PFont.Name)
                tChunks.Add(Chunk)
            End If
        Next

        '***************************************

        ' Text of spaces alone gives no chunks.
        If tChunks.Count > 0 Then
            ' The last word has no space after it, so Place and PutText add no word gap after it.
            Dim LastChunk As TextChunk = tChunks.Item(tChunks.Count)
            LastChunk.TrailingSpace = False
        End If
        ' Matches from a < to the next > with no < inside, so each tag is one match.
        Dim tRegex As New Regex("<[^<]*>")


        '*******Align Tags With Text****************
        Dim Pos As Integer
        If tChunks.Count > 0 Then
            Pos = 1
            ' Pos walks the 1-based collection while pieces are inserted before it; "<b>Hello</b>"
            ' ends up as "<b>", "Hello" and "</b>", and Pos then points past them, so the Loop
            ' While test either ends or moves on to the next word.
            Do
                Dim wrd As String = tChunks(Pos).text
                Dim pp As Boolean = tChunks(Pos).LeadingSpace
                Dim ss As Boolean = tChunks(Pos).TrailingSpace
                Dim Match1 As Match = tRegex.Match(wrd)

                While Match1.Success
                    Dim Split As String() = tRegex.Split(wrd, 2)
                    'If the leading stuff ends with a non-space then that part has no leading space
                    If Split(0).Length > 0 Then

                        Dim NChunk As New TextChunk(Split(0), PFont.Name)
                        pp = False
                        ' Text before a tag keeps a word gap only when nothing follows the tag in
                        ' this word: "Hi<b>" gives "Hi" with a gap, "Hi<b>x" gives "Hi" without
                        ' one.
                        NChunk.TrailingSpace = (Split(1).Length = 0)
                        tChunks.Add(NChunk, , Pos)
                        Pos += 1
                    End If
                    ' Tag always has no embedded space
                    Dim Chunk2 As New TextChunk(Match1.Value, PFont.Name)
                    tChunks.Add(Chunk2, , Pos)
                    Pos += 1
                    If Split(1).Length > 0 Then
                        ' The remainder replaces the original word chunk's text, keeping its
                        ' trailing-space flag, and is searched again for tags; with no remainder
                        ' the original chunk is removed and Pos steps back onto the tag.
                        tChunks(Pos).text = Split(1)
                    Else
                        tChunks.Remove(Pos)
                        Pos -= 1
                    End If
                    wrd = Split(1)
                    Match1 = tRegex.Match(wrd)
                End While
                Pos += 1
            Loop While Pos <= tChunks.Count
        End If
        '**********************************
        Bold = False
        UnderLine = False
        ItalicFlag = False
        Super = False
        Sub1 = False
        SymbolFlag = False
        BreakLine = False
        tList = New Collection
        ' Maps the two named symbol tags to single characters drawn in the Symbol family, keyed by
        ' the lowercased tag.
        tList.Add("®"c, "<sarrow>")
        tList.Add("D"c, "<delta>")
        '**************************

        Chunks.Clear()
        For Each Chunk As TextChunk In tChunks
            ' Tags are matched lowercased, so "<B>" acts like "<b>"; unrecognized tags fall to
            ' Case Else and are drawn as text.
            Dim Frmat As String = Replace(Chunk.Text.ToLower, " ", "")
            tString = String.Empty
            Select Case Frmat
                ' <super> is a lead-in to the old version with code <sup>
                Case "<b>"
                    Bold = True
                Case "</b>"
                    Bold = False
                Case "<i>"
                    ItalicFlag = True
                Case "</i>"
                    ItalicFlag = False
                Case "<sup>", "<super>"
                    Super = True
                Case "</sup>", "</super>"
                    Super = False
                Case "<sub>"
                    Sub1 = True
                Case "</sub>"
                    Sub1 = False
                Case "<u>"
                    UnderLine = True
                Case "</u>"
                    UnderLine = False
                ' A break marks the next piece that yields text as EndOfLine, which makes Place
                ' start a new row before it.
                Case "<br>"
                    BreakLine = True
                Case "<sarrow>", "<delta>"
                    Chunk.Family = "Symbol"
                    tString = tList(Frmat)
                Case Else
                    tString = Chunk.Text
            End Select
            ' A "<sym-Family-Hex>" tag becomes one character: "<sym-Arial-41>" gives family Arial
            ' and text ChrW(&H41). It also turns bold off for all later text until the next <b>,
            ' and marks the chunk as a symbol with no word gap after it.
            If Frmat.Contains("<sym") Then
                Dim t As String = Chunk.Text
                t = Replace(t, "<sym-", "")
                t = Replace(t, ">", "")
                Dim Cell = Split(t, "-")
                Chunk.Family = Cell(0)
                tString = ChrW(CvtHex(Cell(1)))
                Chunk.TrailingSpace = False
                Bold = False
                SymbolFlag = True
            End If
            ' Tag pieces leave tString empty and emit nothing; their only effect is on the state
            ' flags above.
            If tString.Length > 0 Then
                If Bold Then
                    tStyle = FontStyle.Bold
                Else
                    tStyle = FontStyle.Regular
                End If
                If UnderLine Then tStyle = FontStyle.Underline Or tStyle
                If ItalicFlag Then tStyle = FontStyle.Italic Or tStyle
                Dim SChunk As New TextChunk(tString, Chunk.Family, tStyle, Super, Sub1, Chunk.TrailingSpace)
                SChunk.Symbol = SymbolFlag
                SymbolFlag = False
                SChunk.Size = PFont.Size
                ' Superscripts and subscripts are set at 70 percent, so a 14 point font gives 9.8
                ' points.
                If Super Or Sub1 Then SChunk.Size *= 0.7
                Dim tStringFont As New Font(Chunk.Family, SChunk.Size, SChunk.FontStyle, GraphicsUnit.Point)
                ' The ink box from SMeasure in points, which Place uses for wrapping and line
                ' pitch.
                SChunk.RectangleF = (SMeasure(SChunk.Text, tStringFont))
                tStringFont.Dispose()
                If Sub1 Then
                    ' Subscripts drop by 0.65 of their own height and superscripts rise by 0.15
                    ' below; Place later adds the row position to this offset.
                    SChunk.Y += 0.65 * SChunk.RectangleF.Height
                End If
                If Super Then
                    SChunk.Y -= 0.15 * SChunk.RectangleF.Height
                End If
                If BreakLine Then
                    SChunk.EndOfLine = True
                    BreakLine = False
                End If
                Chunks.Add(SChunk)
            End If
        Next
        Return Chunks
    End Function
    ''' <summary>
    ''' Finds the horizontal ink extent of S by drawing it black on a white bitmap and scanning
    ''' pixel columns from each side for the first column that is not pure white in its red channel.
    ''' Returns X as the left ink offset and Width as the ink width, both turned from pixels into
    ''' points by 72 / DPI, and Height as the measured line height in points minus 2. At 96 DPI, ink
    ''' from column 3 to 52 gives X 2.25 and Width 37.5.
    ''' </summary>
    Private Function SMeasure(ByVal S As String, ByVal F As Font) As RectangleF
        Debug.Print(F.FontFamily.ToString & "-" & S)
        Dim testbm As System.Drawing.Bitmap
        Dim testgraphics As System.Drawing.Graphics

        testbm = New Bitmap(500, 100)
        testgraphics = Graphics.FromImage(testbm)

        ' This first measurement only sizes the scan bitmap, which gets 20 extra pixels for ink
        ' overhanging the measured width.
        Dim SF1 As SizeF = testgraphics.MeasureString(S, F, New SizeF(testbm.Width, testbm.Height))

        testgraphics.Dispose()
        testbm.Dispose()

        Dim R As Single = 5 ' X coordinate of right Boundry
        Dim L As Single = 5 ' X coordinate of Left Boundry
        Dim DX As Single = 1
        Dim DY As Single = 1
        Dim bm As System.Drawing.Bitmap
        Dim G As System.Drawing.Graphics
        Dim MatchFound As Boolean
        Dim P As Color
        Dim X As Integer
        ' With zero width no scan runs: L and R stay 5 and DX and DY stay 1, so the result is X
        ' 360, Width 72 and Height 72 times the measured height minus 2.
        If SF1.Width > 0 Then
            bm = New Bitmap(CInt(SF1.Width + 20), CInt(SF1.Height))
            G = Graphics.FromImage(bm)
            DX = G.DpiX
            DY = G.DpiY
            G.Clear(Color.White)
            G.DrawString(S, F, Brushes.Black, 0, 0)
            L = -1
            MatchFound = False
            Do
                L += 1
                ' The scan starts at row 1, so row 0 is never checked.
                For X = 1 To bm.Height - 1
                    P = bm.GetPixel(L, X)
                    If P.R < 255 Then MatchFound = True
                Next
            Loop Until MatchFound = True Or L >= bm.Width - 3

            R = bm.Width
            MatchFound = False
            Do
                R -= 1
                For X = 1 To bm.Height - 1
                    P = bm.GetPixel(R, X)
                    If P.R < 255 Then MatchFound = True
                Next
            Loop Until (MatchFound = True) Or R < 2
            G.Dispose()
            bm.Dispose()
        End If
        Return New RectangleF(72 * L / DX, 0, 72 * (R - L + 1) / DX, 72 * (SF1.Height) / DY - 2)
    End Function
    ''' <summary>
    ''' Clears any rotation or translation and makes points the page unit; each drawing section
    ''' calls it first so earlier transforms don't carry over.
    ''' </summary>
    Public Sub GSet(ByVal g As Graphics)
        g.ResetTransform()
        g.PageUnit = GraphicsUnit.Point
    End Sub

    ''' <summary>
    ''' Reads H as hexadecimal in either case, most significant digit first; "1F" gives 1 * 16 + 15
    ''' = 31.
    ''' </summary>
    Private Function CvtHex(ByVal H As String) As Integer
        Dim Ans As Integer = 0
        For X As Integer = 1 To H.Length
            Dim G As String = H.Substring(X - 1, 1)
            ' A character outside 0-9 and A-F has InStr 0 and so adds -1 times its place value;
            ' "G1" gives -16 + 1 = -15. An empty string returns 0.
            Dim Z As Integer = (InStr("0123456789ABCDEF", G.ToUpper) - 1) * 16 ^ (H.Length - X)
            Ans += Z
        Next
        Return Ans
    End Function

    ''' <summary>
    ''' Does nothing while ShowCropMarks is off. Otherwise draws 16 ticks, each 7 points long and
    ''' stopping 2 points short of the line it marks: at each corner of PageRect one tick on each
    ''' side, plus ticks in line with the edges one bleed further in. On a 3 inch card the gutter is
    ''' 4.32 points, so the top-left vertical tick runs from 4.68 points above the card's top to
    ''' 2.32 points below it.
    ''' </summary>
    Public Sub DrawCropMarks(ByVal g As Graphics, ByVal CardLoc As RectangleF)
        If Not mShowCropMarks Then Exit Sub
        Dim FrameP = New Pen(Color.Black, 0.25)
        FrameP.Width = 0.25
        Dim GutterWidth As Single = CardLoc.Width * mGutterToWidthRatio
        Dim BleedWidth As Single = CardLoc.Width * mBleedToWidthRatio
        Dim StartX As Single = CardLoc.Left * 72
        Dim StartY As Single = CardLoc.Top * 72
        Dim Width As Single = CardLoc.Width * 72
        Dim Height As Single = CardLoc.Height * 72
        Dim Point11 As New PointF(StartX + GutterWidth * 72, StartY + GutterWidth * 72 - 9)
        Dim Point12 As New PointF(StartX + GutterWidth * 72, StartY + GutterWidth * 72 - 2)
        Dim Point21 As New PointF(StartX + GutterWidth * 72 - 9, StartY + GutterWidth * 72)
        Dim Point22 As New PointF(StartX + GutterWidth * 72 - 2, StartY + GutterWidth * 72)
        Debug.Print("M1=(" & Point11.X & "," & Point11.Y & ")")
        g.DrawLine(FrameP, Point11, Point12)
        g.DrawLine(FrameP, Point21, Point22)

        Dim PointA11 As New PointF(StartX + (GutterWidth + BleedWidth) * 72, StartY + GutterWidth * 72 - 9)
        Dim PointA12 As New PointF(StartX + (GutterWidth + BleedWidth) * 72, StartY + GutterWidth * 72 - 2)
        Dim PointA21 As New PointF(StartX + GutterWidth * 72 - 9, StartY + (GutterWidth + BleedWidth) * 72)
        Dim PointA22 As New PointF(StartX + GutterWidth * 72 - 2, StartY + (GutterWidth + BleedWidth) * 72)
        g.DrawLine(FrameP, PointA11, PointA12)
        g.DrawLine(FrameP, PointA21, PointA22)

        Dim Point31 As New PointF(StartX + Width - GutterWidth * 72, StartY + GutterWidth * 72 - 9)
        Dim Point32 As New PointF(StartX + Width - GutterWidth * 72, StartY + GutterWidth * 72 - 2)
        Dim Point41 As New PointF(StartX + Width - GutterWidth * 72 + 2, StartY + GutterWidth * 72)
        Dim Point42 As New PointF(StartX + Width - GutterWidth * 72 + 9, StartY + GutterWidth * 72)
        g.DrawLine(FrameP, Point31, Point32)
        g.DrawLine(FrameP, Point41, Point42)

        Dim PointA31 As New PointF(StartX + Width - (GutterWidth + BleedWidth) * 72, StartY + GutterWidth * 72 - 9)
        Dim PointA32 As New PointF(StartX + Width - (GutterWidth + BleedWidth) * 72, StartY + GutterWidth * 72 - 2)
        Dim PointA41 As New PointF(StartX + Width - GutterWidth * 72 + 2, StartY + (GutterWidth + BleedWidth) * 72)
        Dim PointA42 As New PointF(StartX + Width - GutterWidth * 72 + 9, StartY + (GutterWidth + BleedWidth) * 72)
        g.DrawLine(FrameP, PointA31, PointA32)
        g.DrawLine(FrameP, PointA41, PointA42)

        Dim Point51 As New PointF(StartX + GutterWidth * 72, StartY + Height - GutterWidth * 72 + 9)
        Dim Point52 As New PointF(StartX + GutterWidth * 72, StartY + Height - GutterWidth * 72 + 2)
        Dim Point61 As New PointF(StartX + GutterWidth * 72 - 9, StartY + Height - GutterWidth * 72)
        Dim Point62 As New PointF(StartX + GutterWidth * 72 - 2, StartY + Height - GutterWidth * 72)
        g.DrawLine(FrameP, Point51, Point52)
        g.DrawLine(FrameP, Point61, Point62)

        Dim PointA51 As New PointF(StartX + (GutterWidth + BleedWidth) * 72, StartY + Height - GutterWidth * 72 + 2)
        Dim PointA52 As New PointF(StartX + (GutterWidth + BleedWidth) * 72, StartY + Height - GutterWidth * 72 + 9)
        Dim PointA61 As New PointF(StartX + GutterWidth * 72 - 9, StartY + Height - (GutterWidth + BleedWidth) * 72)
        Dim PointA62 As New PointF(StartX + GutterWidth * 72 - 2, StartY + Height - (GutterWidth + BleedWidth) * 72)
        g.DrawLine(FrameP, PointA51, PointA52)
        g.DrawLine(FrameP, PointA61, PointA62)

        Dim Point71 As New PointF(StartX + Width - GutterWidth * 72, StartY + Height - GutterWidth * 72 + 9)
        Dim Point72 As New PointF(StartX + Width - GutterWidth * 72, StartY + Height - GutterWidth * 72 + 2)
        Dim Point81 As New PointF(StartX + Width - GutterWidth * 72 + 2, StartY + Height - GutterWidth * 72)
        Dim Point82 As New PointF(StartX + Width - GutterWidth * 72 + 9, StartY + Height - GutterWidth * 72)
        g.DrawLine(FrameP, Point71, Point72)
        g.DrawLine(FrameP, Point81, Point82)

        Dim PointA71 As New PointF(StartX + Width - (GutterWidth + BleedWidth) * 72, StartY + Height - GutterWidth * 72 + 9)
        Dim PointA72 As New PointF(StartX + Width - (GutterWidth + BleedWidth) * 72, StartY + Height - GutterWidth * 72 + 2)
        Dim PointA81 As New PointF(StartX + Width - GutterWidth * 72 + 2, StartY + Height - (GutterWidth + BleedWidth) * 72)
        Dim PointA82 As New PointF(StartX + Width - GutterWidth * 72 + 9, StartY + Height - (GutterWidth + BleedWidth) * 72)
        g.DrawLine(FrameP, PointA71, PointA72)
        g.DrawLine(FrameP, PointA81, PointA82)
        FrameP.Dispose()

    End Sub

    ''' <summary>
    ''' Lays Text out top aligned in a strip as wide as LocRect, 1000 points tall with top 0, and
    ''' returns the lowest chunk bottom, Y plus ink-box height. Place adds 1 to every Y, so one row
    ''' 20 points tall returns 21. Empty text, or text of spaces only, returns 0. Leaves the trial
    ''' layout in Chunks.
    ''' </summary>
    Private Function GetHeight(ByVal g As Graphics, ByVal PFont As Font, ByVal Text As String, ByVal LocRect As RectangleF) As Single
        '**********************************************************
        Dim HMax As Single = 0
        Dim TRect As New RectangleF(LocRect.Left, 0, LocRect.Width, 1000)
        Dim H As Single
        If Text.Length > 0 Then
            Chunks = Parse(Text, PFont)
            If Chunks.Count > 0 Then Place(g, TRect, HorizontalAlignment.Left, VerticalAlignment.Top)
            For Each TChunk As TextChunk In Chunks
                H = TChunk.Y + TChunk.RectangleF.Height
                If H > HMax Then HMax = H
            Next
        End If
        Return HMax
    End Function

    ''' <summary>
    ''' Draws Difficulty on a 40 by 40 bitmap filled with C and finds the outermost pixels whose red
    ''' channel is 0 on each side. It then draws a one-pixel black frame 4 pixels outside that box
    ''' and copies the framed area into a new bitmap of exactly its size, which the caller then
    ''' owns. Ink spanning columns 6 to 20 and rows 5 to 18 gives a 23 by 22 image.
    ''' </summary>
    Private Function MakeDiffImage(ByVal g As Graphics, ByVal Difficulty As String, ByVal dFont As Font, ByVal C As Color) As Image
        Dim DifSz = g.MeasureString(Difficulty, dFont)
        Dim b As New Bitmap(40, 40)
        Dim G1 = Graphics.FromImage(b)
        G1.Clear(C)
        G1.DrawString(Difficulty, dFont, Brushes.Black, 4, 4)
        Dim Left As Integer = 999
        For X = 0 To b.Width - 1
            For Y = 0 To b.Height - 1
                Dim P As Color = b.GetPixel(X, Y)
                ' C needs a nonzero red channel, or the background matches at once and Left is 0;
                ' the ink must also sit at least 4 pixels inside the bitmap, since SetPixel
                ' outside it throws.
                If P.R = 0 Then
                    Left = X
                    Exit For
                End If
            Next
            If Left = X Then Exit For
        Next

        Dim Right As Integer = 999
        For X = b.Width - 1 To 0 Step -1
            For Y = 0 To b.Height - 1
                Dim P As Color = b.GetPixel(X, Y)
                If P.R = 0 Then
                    Right = X
                    Exit For
                End If
            Next
            If Right = X Then Exit For
        Next

        Dim Top As Integer = 999
        ' Here X walks rows and Y walks columns, the reverse of the two scans above.
        For X = 0 To b.Height - 1
            For Y = 0 To b.Width - 1
                Dim P As Color = b.GetPixel(Y, X)
                If P.R = 0 Then
                    Top = X
                    Exit For
                End If
            Next
            If Top = X Then Exit For
        Next


        Dim Bottom As Integer = 999
        For X = b.Height - 1 To 0 Step -1
            For Y = 0 To b.Width - 1
                Dim P As Color = b.GetPixel(Y, X)
                Debug.Print(X & "," & Y & "," & P.R)
                If P.R = 0 Then
                    Bottom = X
                    Exit For
                End If
            Next
            If Bottom = X Then Exit For
        Next
        Dim Margin As Integer = 4 '4 pixels wide
        For Y = Top - Margin To Bottom + Margin
            b.SetPixel(Left - Margin, Y, Color.Black)
        Next
        For Y = Top - Margin To Bottom + Margin
            b.SetPixel(Right + Margin, Y, Color.Black)
        Next
        For X = Left - Margin To Right + Margin
            b.SetPixel(X, Top - Margin, Color.Black)
        Next
        For X = Left - Margin To Right + Margin
            b.SetPixel(X, Bottom + Margin, Color.Black)
        Next
        Dim d As Bitmap = New Bitmap(Right - Left + 1 + 2 * Margin, Bottom - Top + 1 + 2 * Margin)
        Dim g2 As Graphics = Graphics.FromImage(d)
        g2.Clear(C)
        ' Rectangle of search area within picture d
        Dim r As New Rectangle(Left - Margin, Top - Margin, Right - Left + 1 + 2 * Margin, Bottom - Top + 1 + 2 * Margin)
        Dim t As New Rectangle(0, 0, Right - Left + 1 + 2 * Margin, Bottom - Top + 1 + 2 * Margin)

        g2.DrawImage(b, t, r, GraphicsUnit.Pixel)
        g2.Dispose()
        b.Dispose()
        G1.Dispose()
        Return d
    End Function

    ''' <summary>
    ''' One run of text drawn with a single family, size and style, plus its layout: row, position,
    ''' ink box and spacing flags. Parse creates and styles chunks, Place and Adjust fill TextRow, X
    ''' and Y, and PutText draws them.
    ''' </summary>
    Private Class TextChunk

        Private mText As String = String.Empty
        Private mX As Single = 0
        Private mY As Single = 0
        ''' <summary>
        ''' Default values that get replaced: Parse sets Size from the caller's font, and both
        ''' constructors set the family.
        ''' </summary>
        Private mSize As Single = 14
        Private mFamily As String = "Arial"
        Private mSuperScript As Boolean = False
        Private mSubScript As Boolean = False
        ''' <summary>
        ''' Ink box from SMeasure: Width drives wrapping, and Height drives the line pitch and
        ''' GetHeight.
        ''' </summary>
        Private mRectangleF As RectangleF
        Private mTextRow As Integer
        Private mFontStyle As FontStyle
        Private mLeadingSpace As Boolean = False
        ''' <summary>
        ''' True means a word gap follows the chunk; false means InterChunkSpace follows.
        ''' </summary>
        Private mTrailingSpace As Boolean = False
        ''' <summary>
        ''' Set on the first chunk after a &lt;br&gt;; Place starts a new row before it.
        ''' </summary>
        Private mEndOfLine As Boolean = False
        Private mSymbol As Boolean = False ' No addition on left side
        Public Overrides Function ToString() As String
            Return mText.ToString
        End Function

        '******************************************
        '      FONTSELECT, UNDERLINE, BOLD,ITALIC
        '******************************************
        Public Sub New(ByVal text As String, ByVal Family As String)
            mText = text
            mFamily = Family
            mFontStyle = FontStyle.Regular
            mSuperScript = False
            mSubScript = False
            ' Raw words and tag pieces start with both space flags true, and Parse clears
            ' TrailingSpace where more of the same word follows.
            mLeadingSpace = True
            mTrailingSpace = True
            mSymbol = False
        End Sub
        Public Sub New(ByVal Text As String, ByVal Family As String, ByVal FontStyle As FontStyle, ByVal SuperScript As Boolean, ByVal Subscript As Boolean, ByVal TrailingSpace As Boolean)
            ' Used for the final styled chunks; LeadingSpace keeps its False default.
            mText = Text
            mFamily = Family
            mFontStyle = FontStyle
            mSuperScript = SuperScript
            mSubScript = Subscript
            mTrailingSpace = TrailingSpace
            mSymbol = False
        End Sub
        Public Property FontStyle() As System.Drawing.FontStyle
            Get
                Return mFontStyle
            End Get
            Set(ByVal value As System.Drawing.FontStyle)
                mFontStyle = value
            End Set
        End Property
        '*************************
        ' Contains text parsing
        '*************************
        Public Property Text() As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
            End Set
        End Property

        '******************************
        ' Contains font info for string 
        '******************************
        Public Property Family() As String
            Get
                Return mFamily
            End Get
            Set(ByVal value As String)
                mFamily = value
            End Set
        End Property
        Public Property SuperScript() As Boolean
            Get
                Return mSuperScript
            End Get
            Set(ByVal value As Boolean)
                mSuperScript = value
            End Set
        End Property
        Public Property SubScript() As Boolean
            Get
                Return mSubScript
            End Get
            Set(ByVal value As Boolean)
                mSubScript = value
            End Set
        End Property
        '*********************************
        'Y is the top of the chunk
        '*********************************
        Public Property X() As Single
            Get
                Return mX
            End Get
            Set(ByVal value As Single)
                mX = value
            End Set
        End Property
        ''' <summary>
        ''' Holds the subscript or superscript offset from Parse until Place adds the rectangle top
        ''' and row position.
        ''' </summary>
        Public Property Y() As Single
            Get
                Return mY
            End Get
            Set(ByVal value As Single)
                mY = value
            End Set
        End Property
        Public Property Size() As Single
            Get
                Return mSize
            End Get
            Set(ByVal value As Single)
                mSize = value
            End Set
        End Property
        Public Property RectangleF() As RectangleF
            Get
                Return mRectangleF
            End Get
            Set(ByVal value As RectangleF)
                mRectangleF = value
            End Set
        End Property
        '****************************************************
        ' Annotations for placement
        '****************************************************
        Public Property TextRow() As Integer
            Get
                Return mTextRow
            End Get
            Set(ByVal value As Integer)
                mTextRow = value
            End Set
        End Property
        Public Property LeadingSpace() As Boolean
            Get
                Return mLeadingSpace
            End Get
            Set(ByVal value As Boolean)
                mLeadingSpace = value
            End Set
        End Property
        Public Property TrailingSpace() As Boolean
            Get
                Return mTrailingSpace
            End Get
            Set(ByVal value As Boolean)
                mTrailingSpace = value
            End Set
        End Property
        Public Property EndOfLine() As Boolean
            Get
                Return mEndOfLine
            End Get
            Set(ByVal value As Boolean)
                mEndOfLine = value
            End Set
        End Property
        Public Property Symbol() As Boolean
            Get
                Return mSymbol
            End Get
            Set(ByVal value As Boolean)
                mSymbol = value
            End Set
        End Property
    End Class
    ''' <summary>
    ''' Vertical counterpart of the Windows Forms HorizontalAlignment; the two are passed together
    ''' to PutText and Place.
    ''' </summary>
    Public Enum VerticalAlignment
        Top = 0
        Middle = 1
        Bottom = 2
    End Enum
End Class
