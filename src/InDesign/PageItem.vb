' Defines the managed contract for an item on a page. It combines formatting, XML content,
' transform and positioning behavior from four inherited interfaces and adds the members every
' page item exposes. Unlike the COM-imported Group declaration, it carries no Guid, DispIds or
' marshaling attributes, so it describes shape only and not how calls reach the host. Its
' properties, and its methods from Delete onward, match Group's in name, order and defaults one
' for one, although Group does not implement this interface.
Namespace InDesign

''' <summary>
''' An implementer must satisfy the members of all four base interfaces as well as the ones listed
''' here.
''' </summary>
Public Interface PageItem
    Inherits Formatable, XMLContent, Transformable, Positionables
#Region "___ Methods of PageItem"
    Sub Delete()
    Sub Fit([Given] As idFitOptions)
    ''' <summary>
    ''' Object arguments default to Nothing and the flags to explicit Booleans. Visual Basic
    ''' compiles these defaults into each call site, so changing one affects only callers that are
    ''' rebuilt afterwards.
    ''' </summary>
    Sub FlipItem([Given] As idFlipItemOptions, Optional ByVal Around As Object = Nothing, Optional ByVal TransformingContent As Boolean = True)
    ''' <summary>
    ''' Whatever the concrete kind of item, the copy is returned as a PageItem, which keeps it
    ''' within this contract.
    ''' </summary>
    Function Duplicate(Optional ByVal [By] As Object = Nothing) As PageItem
    Sub ResetScaling()
    Sub Move(Optional ByVal [To] As Object = Nothing, Optional ByVal [By] As Object = Nothing, Optional ByVal TransformingContent As Boolean = True)
    ''' <summary>
    ''' A bare Rotate(45) runs with Around Nothing, ConsideringCurrentRotation False,
    ''' TransformingContent True and ConsideringParentsRotation False, the same values Group sends.
    ''' </summary>
    Sub Rotate(ByVal [By] As Double, Optional ByVal Around As Object = Nothing, Optional ByVal ConsideringCurrentRotation As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsRotation As Boolean = False)
    Sub Resize(Optional ByVal HorizontalScale As Object = Nothing, Optional ByVal VerticalScale As Object = Nothing, Optional ByVal Around As Object = Nothing, Optional ByVal ConsideringCurrentScale As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsScale As Boolean = False)
    Sub Shear(ByVal [By] As Double, Optional ByVal Around As Object = Nothing, Optional ByVal ShearAxisAngle As Double = 0, Optional ByVal ConsideringCurrentShear As Boolean = False, Optional ByVal TransformingContent As Boolean = True, Optional ByVal ConsideringParentsShear As Boolean = False)
    Function TransformAgain() As Object
    Function TransformSequenceAgain() As Object
    Function TransformAgainIndividually() As Object
    Function TransformSequenceAgainIndividually() As Object
    Sub ApplyObjectStyle(ByVal [Using] As ObjectStyle, Optional ByVal ClearingOverrides As Boolean = True, Optional ByVal ClearingOverridesThroughRootObjectStyle As Boolean = False)
    ''' <summary>
    ''' ShowingOptions defaults to False here through Optional, matching Group's
    ''' DefaultParameterValue. Using defaults to Nothing.
    ''' </summary>
    Sub Export(ByVal Format As Object, ByVal [To] As String, Optional ByVal ShowingOptions As Boolean = False, Optional ByVal [Using] As Object = Nothing)
    Sub [Select](Optional ByVal ExistingSelection As idSelectionOptions = idSelectionOptions.idReplaceWith)
    Sub InsertLabel(ByVal Key As String, ByVal Value As String)
    Function ExtractLabel(ByVal Key As String) As String
#End Region

#Region "___Properties of PageItem"
    ''' <summary>
    ''' An implementing class must provide both a getter and a setter for each property without
    ''' ReadOnly. Id, Index, Parent and the child collections cannot be assigned through this
    ''' interface.
    ''' </summary>
    ReadOnly Property AnchoredObjectSettings() As AnchoredObjectSetting
    ReadOnly Property TextWrapPreferences() As TextWrapPreference
    ReadOnly Property AssociatedXMLElement() As XMLItem
    Property BlendMode() As idBlendMode
    Property Opacity() As Double
    Property KnockoutGroup() As Boolean
    Property IsolateBlending() As Boolean
    Property ShadowMode() As idShadowMode
    Property ShadowBlendMode() As idBlendMode
    Property ShadowXOffset() As Object
    Property ShadowYOffset() As Object
    Property ShadowBlurRadius() As Object
    Property ShadowColor() As Swatch
    Property ShadowOpacity() As Double
    Property FeatherMode() As idFeatherMode
    Property FeatherWidth() As Object
    Property FeatherCornerType() As idFeatherCornerType
    Property ShadowSpread() As Double
    Property ShadowNoise() As Double
    Property FeatherNoise() As Double
    ReadOnly Property Overridden() As Boolean
    ReadOnly Property OverriddenMasterPageItem() As Object
    ''' <summary>
    ''' The bounds are plain Object values, so their structure is not checked at compile time.
    ''' </summary>
    Property GeometricBounds() As Object
    Property VisibleBounds() As Object
    Property FillColor() As Object
    Property FillTint() As Double
    Property OverprintFill() As Boolean
    Property StrokeWeight() As Object
    Property MiterLimit() As Double
    Property EndCap() As idEndCap
    Property EndJoin() As idEndJoin
    Property StrokeType() As StrokeStyle
    Property StrokeCornerAdjustment() As idStrokeCornerAdjustment
    Property StrokeDashAndGap() As Object
    Property LeftLineEnd() As idArrowHead
    Property RightLineEnd() As idArrowHead
    Property StrokeColor() As Object
    Property StrokeTint() As Double
    Property CornerEffect() As idCornerEffects
    Property CornerRadius() As Double
    Property GradientFillStart() As Object
    Property GradientFillLength() As Object
    Property GradientFillAngle() As Double
    Property GradientStrokeStart() As Object
    Property GradientStrokeLength() As Object
    Property GradientStrokeAngle() As Double
    Property OverprintStroke() As Boolean
    Property GapColor() As Swatch
    Property GapTint() As Double
    Property OverprintGap() As Boolean
    Property StrokeAlignment() As idStrokeAlignment
    Property Nonprinting() As Boolean
    Property ItemLayer() As Layer
    Property Locked() As Boolean
    Property LocalDisplaySetting() As idDisplaySettingOptions
    ReadOnly Property AllPageItems() As Objects
    ReadOnly Property AllGraphics() As Objects
    Property RotationAngle() As Double
    Property ShearAngle() As Double
    Property HorizontalScale() As Double
    Property VerticalScale() As Double
    Property AbsoluteRotationAngle() As Double
    Property AbsoluteShearAngle() As Double
    Property AbsoluteHorizontalScale() As Double
    Property AbsoluteVerticalScale() As Double
    Property AppliedObjectStyle() As ObjectStyle
    ReadOnly Property Id() As Int32
    Property Label() As String
    ReadOnly Property Parent() As Object
    ReadOnly Property Index() As Int32
    ''' <summary>
    ''' Each child collection is typed for one kind of item, unlike the untyped AllPageItems and
    ''' AllGraphics.
    ''' </summary>
    ReadOnly Property PageItems() As PageItems
    ReadOnly Property Ovals() As Ovals
    ReadOnly Property Rectangles() As Rectangles
    ReadOnly Property GraphicLines() As GraphicLines
    ReadOnly Property TextFrames() As TextFrames
    ReadOnly Property Graphics() As Graphics
    ReadOnly Property Images() As Images
    ReadOnly Property EPSs() As EPSs
    ReadOnly Property WMFs() As WMFs
    ReadOnly Property PICTs() As PICTs
    ReadOnly Property PDFs() As PDFs
    ReadOnly Property Polygons() As Polygons
    ReadOnly Property Groups() As Groups
    ReadOnly Property FormFields() As FormFields
    ReadOnly Property Buttons() As Buttons
#End Region

End Interface
End Namespace
