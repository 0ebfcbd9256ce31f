' Groups named Integer constants into enumerations, binding each member to a fixed code that is
' neither sequential nor zero-based. The file holds no logic, so a code only has effect where
' other code passes, stores or compares it exactly as listed. Many enums reuse a member name with
' the same code, so a value converted by number from one enum to another keeps its member when
' both enums declare it. The same name does not always carry the same code, and numeric order
' rarely follows declared order. Conversions and comparisons should therefore go through the
' specific enum, not through arithmetic on the codes.
Namespace InDesign

	''' <summary>
	''' Each code is 256 above the previous one (1097020464, 1097020720, 1097020976, 1097021232), so
	''' here a numeric less-than comparison does follow declared order; most other enums in this
	''' namespace give no such guarantee.
	''' </summary>
	Public Enum idAcrobatCompatibility
		idAcrobat4 = 1097020464
		idAcrobat5 = 1097020720
		idAcrobat6 = 1097020976
		idAcrobat7 = 1097021232
	End Enum

	''' <summary>
	''' idAuto has the same code, 1635019116, as the only member of idLeading, so
	''' CType(idLeading.idAuto, idAdornmentOverprint) lands on idAuto.
	''' </summary>
	Public Enum idAdornmentOverprint
		idAuto = 1635019116
		idOverprintOn = 1701736302
		idOverprintOff = 1701736294
		idOverprint = 1784961155
	End Enum

	''' <summary>
	''' The left, right and center codes are the same as in idJustification, idHorizontalAlignment
	''' and idBindingOptions, so those members convert by number between these enums; idSpreadsheet
	''' exists only here.
	''' </summary>
	Public Enum idAlignmentStyleOptions
		idSpreadsheet = 1936749171
		idLeftAlign = 1818584692
		idRightAlign = 1919379572
		idCenterAlign = 1667591796
	End Enum

	''' <summary>
	''' idNone is 1852796517 here and in every other enum of this namespace that declares an idNone,
	''' so an idNone value converted by number between any two of them stays idNone.
	''' </summary>
	Public Enum idAlternateGlyphForms
		idNone = 1852796517
		idTraditionalForm = 1247897460
		idExpertForm = 1247897445
		idJIS78Form = 1247897399
		idJIS83Form = 1247897400
		idMonospacedHalfWidthForm = 1247897453
		idThirdWidthForm = 1247897448
		idQuarterWidthForm = 1247897457
		idNLCForm = 1247897454
		idProportionalWidthForm = 1247897456
		idFullWidthForm = 1247897446
		idAllSolid = 1735746408
	End Enum

	Public Enum idAlternatingFillsTypes
		idNoAlternatingPattern = 1097617007
		idAlternatingRows = 1097618039
		idAlternatingColumns = 1097614188
	End Enum

	''' <summary>
	''' Sorting these members by value puts idBottomCenterAnchor (1095656035) first and
	''' idTopLeftAnchor (1095660652) last, so a row or column position cannot be worked out from the
	''' numbers.
	''' </summary>
	Public Enum idAnchorPoint
		idTopLeftAnchor = 1095660652
		idTopCenterAnchor = 1095660643
		idTopRightAnchor = 1095660658
		idLeftCenterAnchor = 1095658595
		idCenterAnchor = 1095656308
		idRightCenterAnchor = 1095660131
		idBottomLeftAnchor = 1095656044
		idBottomCenterAnchor = 1095656035
		idBottomRightAnchor = 1095656050
	End Enum

	Public Enum idAnchorPosition
		idInlinePosition = 1095716969
		idAboveLine = 1095716961
		idAnchored = 1097814113
	End Enum

	Public Enum idAnchoredRelativeTo
		idColumnEdge = 1095787375
		idTextFrame = 1954051174
		idPageMargins = 1095789927
		idPageEdge = 1095790695
		idAnchorLocation = 1095786862
	End Enum

	Public Enum idAntiAliasType
		idGrayAntialiasing = 1732527186
		idColorAntialiasing = 1665418322
		idThickerAntialiasing = 1950444659
	End Enum

	Public Enum idArrangeBy
		idRowsFirst = 1684886118
		idColumnsFirst = 1684882278
	End Enum

	Public Enum idArrowHead
		idNone = 1852796517
		idSimpleArrowHead = 1936289136
		idSimpleWideArrowHead = 1937203560
		idTriangleArrowHead = 1953655150
		idTriangleWideArrowHead = 1953980776
		idBarbedArrowHead = 1650553442
		idCurvedArrowHead = 1668702568
		idCircleArrowHead = 1668440424
		idCircleSolidArrowHead = 1668505960
		idSquareArrowHead = 1936810344
		idSquareSolidArrowHead = 1936941416
		idBarArrowHead = 1651663208
	End Enum

	''' <summary>
	''' idPDFType, idEPSType and idTextType reuse the codes of the same names in idExportFormat;
	''' idImageType, idGeometryType, idPageType and idStructureType have no counterpart there.
	''' </summary>
	Public Enum idAssetType
		idImageType = 1952409965
		idEPSType = 1952400720
		idPDFType = 1952403524
		idGeometryType = 1952409445
		idPageType = 1952411745
		idTextType = 1952412773
		idStructureType = 1952412532
	End Enum

	Public Enum idAssignmentExportOptions
		idEmptyFrames = 1098073446
		idAssignedSpreads = 1098073459
		idEverything = 1098073441
	End Enum

	Public Enum idAssignmentStatus
		idAssignmentUpToDate = 1096119364
		idAssignmentOutOfDate = 1095724868
		idAssignmentFileMissing = 1095126387
	End Enum

	''' <summary>
	''' Enum has a single member. No enum in this namespace declares 0, so a field of any of these
	''' types that was never assigned holds 0, and [Enum].IsDefined returns False for it.
	''' </summary>
	Public Enum idAutoEnum
		idAutoValue = 1635087471
	End Enum

	Public Enum idBalanceLinesStyle
		idNoBalancing = 1114394470
		idVeeShape = 1114396261
		idFullyBalanced = 1114391921
		idPyramidShape = 1114394745
	End Enum

	Public Enum idBaselineFrameGridRelativeOption
		idTopOfPage = 1163161458
		idTopOfMargin = 1163161453
		idTopOfFrame = 1163161446
		idTopOfInset = 1163161449
	End Enum

	''' <summary>
	''' These members carry a suffix and have different codes from idTopOfPage and idTopOfMargin in
	''' idBaselineFrameGridRelativeOption (1162766196 against 1163161458), so converting between the
	''' two enums by number yields undefined values.
	''' </summary>
	Public Enum idBaselineGridRelativeOption
		idTopOfPageOfBaselineGridRelativeOption = 1162766196
		idTopOfMarginOfBaselineGridRelativeOption = 1162766189
	End Enum

	Public Enum idBehaviorEvents
		idMouseUp = 1836410230
		idMouseDown = 1835296118
		idMouseEnter = 1835361654
		idMouseExit = 1836606838
		idOnFocus = 1868981622
		idOnBlur = 1868719478
	End Enum

	''' <summary>
	''' idDefault, 1147563124, is also the code of idDefault in idBlendingSpace,
	''' idColorRenderingDictionary, idDisplaySettingOptions and idMarkTypes.
	''' </summary>
	Public Enum idBindingOptions
		idRightAlign = 1919379572
		idLeftAlign = 1818584692
		idDefault = 1147563124
	End Enum

	Public Enum idBitmapCompression
		idNone = 1852796517
		idAutoCompression = 1631808880
		idJPEG = 1785751398
		idZip = 2053730371
		idJPEG2000 = 1785751346
		idAutomaticJPEG2000 = 1634365490
	End Enum

	''' <summary>
	''' idMultiply through idHue run consecutively from 2020625762 to 2020625773. idSaturation and
	''' idColor break the run and idLuminosity is 2020625776, so counting by offset from idMultiply
	''' does not reach the later members. idSaturation has the same code as
	''' idDefaultRenderingIntent.idSaturation.
	''' </summary>
	Public Enum idBlendMode
		idNormal = 1852797549
		idMultiply = 2020625762
		idScreen = 2020625763
		idOverlay = 2020625764
		idSoftLight = 2020625765
		idHardLight = 2020625766
		idColorDodge = 2020625767
		idColorBurn = 2020625768
		idDarken = 2020625769
		idLighten = 2020625770
		idDifference = 2020625771
		idExclusion = 2020625772
		idHue = 2020625773
		idSaturation = 1380545377
		idColor = 1668246642
		idLuminosity = 2020625776
	End Enum

	Public Enum idBlendingSpace
		idDefault = 1147563124
		idRGB = 1666336578
		idCMYK = 1129142603
	End Enum

	Public Enum idBookContentStatus
		idNormal = 1852797549
		idMissingDocument = 1148150605
		idDocumentOutOfDate = 1148150596
		idDocumentInUse = 1148150601
		idDocumentIsOpen = 1148150607
	End Enum

	Public Enum idBulletCharacterType
		idUnicodeOnly = 1111717231
		idUnicodeWithFont = 1111717222
		idGlyphWithFont = 1111713638
	End Enum

	''' <summary>
	''' idNormal, 1852797549, is shared with idBlendMode, idBookContentStatus, idInkTypes and
	''' idLinkStatus.
	''' </summary>
	Public Enum idCapitalization
		idNormal = 1852797549
		idSmallCaps = 1936548720
		idAllCaps = 1634493296
		idCapToSmallCap = 1664250723
		idCapNormal = 1667328110
		idAllSmallCaps = 1835756912
	End Enum

	Public Enum idChangecaseMode
		idUppercase = 1667462499
		idLowercase = 1667460195
		idTitlecase = 1667462243
		idSentencecase = 1667461987
	End Enum

	Public Enum idCharacterAlignment
		idAlignBaseline = 1247896172
		idAlignEmTop = 1247900784
		idAlignEmCenter = 1247896436
		idAlignEmBottom = 1247896173
		idAlignICFTop = 1248425072
		idAlignICFBottom = 1248420461
		idGyoudoriFollowList = 1784897641
		idGyoudoriAlignCenter = 1784895055
	End Enum

	Public Enum idCharacterCountLocation
		idNone = 1852796517
		idTopAlign = 1953460256
		idLeftAlign = 1818584692
		idBottomAlign = 1651471469
		idRightAlign = 1919379572
	End Enum

	Public Enum idClippingPathType
		idNone = 1852796517
		idDetectEdges = 1685349735
		idAlphaChannel = 1634756707
		idPhotoshopPath = 1886613620
		idUserModifiedPath = 1970106484
	End Enum

	Public Enum idColorModel
		idSpot = 1936748404
		idProcess = 1886548851
		idRegistration = 1919248243
		idMixedinkmodel = 1768844664
	End Enum

	Public Enum idColorOutputModes
		idCompositeLeaveUnchanged = 1668107349
		idCompositeGray = 1668116583
		idCompositeRGB = 1668108866
		idCompositeCMYK = 1668105035
		idSeparations = 1936027745
		idInRIPSeparations = 1919512691
	End Enum

	Public Enum idColorRenderingDictionary
		idDefault = 1147563124
		idUseDocument = 1967419235
		idWorking = 1466921579
	End Enum

	Public Enum idColorSettingsPolicy
		idColorPolicyOff = 1129344870
		idPreserveEmbeddedProfiles = 1129345136
		idConvertToWorkingSpace = 1129346931
		idCombinationOfPreserveAndSafeCmyk = 1129345124
	End Enum

	Public Enum idColorSpace
		idRGB = 1666336578
		idCMYK = 1129142603
		idLAB = 1665941826
		idMixedInk = 1666009432
	End Enum

	Public Enum idComposeUsing
		idUseUserDictionary = 1433629284
		idUseDocument = 1967419235
		idBoth = 1651471464
	End Enum

	''' <summary>
	''' The quality members are not ranked by value: idHigh (1701726313) is below idLow
	''' (1701727351), and idFourBit and idEightBit are lower still, so a less-than comparison says
	''' nothing about quality.
	''' </summary>
	Public Enum idCompressionQuality
		idMinimum = 1701727598
		idLow = 1701727351
		idMedium = 1701727588
		idHigh = 1701726313
		idMaximum = 1701727608
		idFourBit = 1701721186
		idEightBit = 1701722210
	End Enum

	Public Enum idContainerType
		idBag = 1298424423
		idSeq = 1298428785
		idAlt = 1298424180
	End Enum

	''' <summary>
	''' idTextType is 1952412773, as in idAssetType and idExportFormat; idUnassigned and
	''' idGraphicType exist only here.
	''' </summary>
	Public Enum idContentType
		idUnassigned = 1970168179
		idGraphicType = 1735553140
		idTextType = 1952412773
	End Enum

	Public Enum idContourOptionsTypes
		idBoundingBox = 1701732962
		idPhotoshopPath = 1886613620
		idDetectEdges = 1685349735
		idAlphaChannel = 1634756707
		idGraphicFrame = 1701734246
		idSameAsClipping = 1935762288
	End Enum

	Public Enum idConvertPageBreaks
		idNone = 1852796517
		idPageBreak = 1397778242
		idColumnBreak = 1396927554
	End Enum

	Public Enum idConvertTablesOptions
		idUnformattedTable = 1396921684
		idUnformattedTabbedText = 1398101076
	End Enum

	''' <summary>
	''' idUnknown, 1433299822, also appears in idFontStatus, idFrameTypes and idLocationOptions.
	''' </summary>
	Public Enum idCopyrightStatus
		idUnknown = 1433299822
		idYes = 2036691744
		idNo = 1852776480
	End Enum

	Public Enum idCornerEffects
		idNone = 1852796517
		idRoundedCorner = 1667592804
		idInverseRoundedCorner = 1667591798
		idInsetCorner = 1667591795
		idBevelCorner = 1667588726
		idFancyCorner = 1667589742
	End Enum

	Public Enum idCreateProxy
		idAsNeeded = 1699311204
		idAlways = 1699307895
	End Enum

	Public Enum idCrossReferenceType
		idSeeOrAlsoBracket = 1399800172
		idSee = 1701729125
		idSeeAlso = 1399144812
		idSeeHerein = 1397256814
		idSeeAlsoHerein = 1398884466
		idCustomCrossReference = 1131639875
		idCustomCrossReferenceBefore = 1131639906
		idCustomCrossReferenceAfter = 1131639905
	End Enum

	Public Enum idCursorTypes
		idStandardCursor = 1699968100
		idThickCursor = 1700029291
		idBarbellCursor = 1698841196
		idBlockCursor = 1698851951
	End Enum

	Public Enum idDTDFileEncoding
		idUTF8 = 1937134904
		idUTF16 = 1937125686
		idShiftJIS = 1249077875
	End Enum

	Public Enum idDataFormat
		idASCII = 1095975753
		idBinary = 1114534521
	End Enum

	Public Enum idDefaultRenderingIntent
		idPerceptual = 1380544611
		idSaturation = 1380545377
		idRelativeColorimetric = 1380545123
		idAbsoluteColorimetric = 1380540771
	End Enum

	Public Enum idDisplaySettingOptions
		idHighQuality = 1346922866
		idTypical = 1349810544
		idOptimized = 1349480564
		idDefault = 1147563124
	End Enum

	''' <summary>
	''' idRGB and idCMYK match idColorSpace and idBlendingSpace. idGray, however, has the same code
	''' as idInCopyUIColors.idGray, so a numeric cast between those two enums maps a color-space
	''' member onto a UI color member.
	''' </summary>
	Public Enum idEPSColorSpace
		idRGB = 1666336578
		idCMYK = 1129142603
		idGray = 1766290041
		idUnchangedColorSpace = 1970161251
		idPostscriptColorManagement = 1164208483
	End Enum

	Public Enum idEPSImageData
		idAllImageData = 1853058416
		idProxyImageData = 1819243130
	End Enum

	Public Enum idEditingState
		idEditingUnknown = 1986217301
		idEditingNowhere = 1986217294
		idEditingRemotely = 1986217298
		idEditingLocally = 1986217292
		idEditingLocallyLocked = 1986217291
		idEditingConflict = 1986217283
	End Enum

	Public Enum idEndCap
		idButtEndCap = 1650680176
		idRoundEndCap = 1919115632
		idProjectingEndCap = 1886020464
	End Enum

	Public Enum idEndJoin
		idMiterEndJoin = 1835691886
		idRoundEndJoin = 1919577966
		idBevelEndJoin = 1651142510
	End Enum

	''' <summary>
	''' A value converted by number from idAssetType lands on idPDFType, idEPSType or idTextType
	''' here. Any other asset member becomes an undefined code, because CType between enums does not
	''' check membership.
	''' </summary>
	Public Enum idExportFormat
		idTaggedText = 1416066168
		idPDFType = 1952403524
		idEPSType = 1952400720
		idRTF = 1381254688
		idSVG = 1398163232
		idSVGCompressed = 1398163267
		idTextType = 1952412773
		idXML = 1481460768
		idJPG = 1246775072
		idInCopy = 1768842084
		idInCopyCS2Story = 1768842104
		idInDesignInterchange = 1229871136
		idInDesignSnippet = 1936617588
	End Enum

	Public Enum idExportPresetFormat
		idPDFExportPresetsFormat = 1716745324
		idPrinterPresetsFormat = 1918071916
		idFlattenerPresetsFormat = 1951626348
		idDocumentPresetsFormat = 1683190892
	End Enum

	Public Enum idExportRangeOrAllPages
		idExportRange = 1785742674
		idExportAll = 1785742657
	End Enum

	Public Enum idFeatherCornerType
		idSharp = 2020623201
		idRounded = 2020623202
		idDiffusion = 2020623203
	End Enum

	Public Enum idFeatherMode
		idNone = 1852796517
		idStandard = 2020623970
	End Enum

	''' <summary>
	''' idRoman here is 1383034222, while idLeadingModel.idRoman is 1836409697. A shared name
	''' therefore does not mean a shared code, and these enums must be converted by name
	''' ([Enum].Parse on ToString) rather than by number.
	''' </summary>
	Public Enum idFeatureSetOptions
		idRoman = 1383034222
		idJapanese = 1247899758
	End Enum

	Public Enum idFileEncoding
		idASCII = 1095975753
		idUTF8 = 1937134904
		idUTF16 = 1937125686
	End Enum

	Public Enum idFirstBaseline
		idAscentOffset = 1296135023
		idCapHeight = 1296255087
		idLeadingOffset = 1296852079
		idEmboxHeight = 1296386159
		idXHeight = 1299728495
		idFixedHeight = 1313228911
	End Enum

	Public Enum idFitOptions
		idContentToFrame = 1668575078
		idCenterContent = 1667591779
		idProportionally = 1668247152
		idFrameToContent = 1718906723
		idFillProportionally = 1718185072
	End Enum

	Public Enum idFitting
		idProportional = 1684885618
		idFitContentToFrame = 1684883043
		idFitFrameToContent = 1684883046
		idPreserveSizes = 1684885619
		idFillProportional = 1684883056
	End Enum

	''' <summary>
	''' The members are declared from low to high, but their values interleave: idHigh (1701726313)
	''' is the smallest and idMediumLow (1718373708) the largest. idLow, idMedium and idHigh have
	''' the same codes as in idCompressionQuality and idJPEGOptionsQuality.
	''' </summary>
	Public Enum idFlattenerLevel
		idLow = 1701727351
		idMediumLow = 1718373708
		idMedium = 1701727588
		idMediumHigh = 1718373704
		idHigh = 1701726313
	End Enum

	Public Enum idFlip
		idNone = 1852796517
		idHorizontal = 1752134266
		idVertical = 1986359924
		idHorizontalAndVertical = 1215977068
	End Enum

	''' <summary>
	''' idHorizontal and idVertical match idFlip, but idBoth (1651471464) differs from
	''' idFlip.idHorizontalAndVertical (1215977068), so casting idBoth to idFlip by number gives an
	''' undefined value; idBoth's code is also that of idComposeUsing.idBoth.
	''' </summary>
	Public Enum idFlipItemOptions
		idHorizontal = 1752134266
		idVertical = 1986359924
		idBoth = 1651471464
	End Enum

	Public Enum idFlipValues
		idNotFlipped = 1852206192
		idFlipped = 2036755568
		idUndefinedFlipValue = 1969646704
	End Enum

	Public Enum idFloatingWindowPosition
		idUpperLeft = 1668183118
		idUpperMiddle = 1299541348
		idUpperRight = 1299542644
		idCenterLeft = 1298361446
		idCenter = 1298359662
		idCenterRight = 1298362996
		idLowerLeft = 1298951270
		idLowerMiddle = 1298951524
		idLowerRight = 1298952820
	End Enum

	Public Enum idFloatingWindowSize
		idOneFifth = 1298557286
		idOneFourth = 1298558834
		idOneHalf = 1298686316
		idFull = 1298560364
		idDouble = 1299476344
		idTriple = 1299477112
		idQuadruple = 1299281272
		idMax = 1299014008
	End Enum

	Public Enum idFontDownloading
		idNone = 1852796517
		idComplete = 2003332197
		idSubset = 1768842098
		idSubsetLarge = 1818325607
	End Enum

	''' <summary>
	''' idFontDownloading declares the same three members with the same codes, plus idSubsetLarge.
	''' CType(idFontDownloading.idSubsetLarge, idFontEmbedding) does not throw; it yields
	''' 1818325607, which is no member of this enum.
	''' </summary>
	Public Enum idFontEmbedding
		idNone = 1852796517
		idComplete = 2003332197
		idSubset = 1768842098
	End Enum

	Public Enum idFontStatus
		idInstalled = 1718831470
		idNotAvailable = 1718832705
		idFauxed = 1718830689
		idSubstituted = 1718834037
		idUnknown = 1433299822
	End Enum

	Public Enum idFontSubsetting
		idNone = 1852796517
		idSubsetGlyphs = 1937134439
		idSubsetEnglish = 1937134437
		idSubsetGlyphsAndEnglish = 1937134405
		idSubsetRoman = 1937134450
		idSubsetGlyphsAndRoman = 1937134418
		idSubsetEntire = 1937134433
	End Enum

	Public Enum idFontTypes
		idType1 = 1718899761
		idTrueType = 1718899796
		idCID = 1718895433
		idATC = 1718894932
		idBitmap = 1718895209
		idOCF = 1718898499
		idOpenTypeCFF = 1718898502
		idOpenTypeCID = 1718898505
		idOpenTypeTT = 1718898516
	End Enum

	''' <summary>
	''' The names and codes are identical to idFirstBaseline, so a value converts by number between
	''' the two enums without changing member.
	''' </summary>
	Public Enum idFootnoteFirstBaseline
		idAscentOffset = 1296135023
		idCapHeight = 1296255087
		idLeadingOffset = 1296852079
		idEmboxHeight = 1296386159
		idXHeight = 1299728495
		idFixedHeight = 1313228911
	End Enum

	Public Enum idFootnoteMarkerPositioning
		idNormalMarker = 1181576816
		idSuperscriptMarker = 1181569904
		idSubscriptMarker = 1181578096
		idRubyMarker = 1181577840
	End Enum

	Public Enum idFootnoteNumberingStyle
		idUpperRoman = 1297247605
		idLowerRoman = 1297247596
		idUpperLetters = 1296855669
		idLowerLetters = 1296855660
		idArabic = 1298231906
		idSymbols = 1181971321
		idKanji = 1296788073
		idFullWidthArabic = 1296455521
		idSingleLeadingZeros = 1297312890
		idDoubleLeadingZeros = 1296329850
		idAsterisks = 1298232180
	End Enum

	Public Enum idFootnotePrefixSuffix
		idNoPrefixSuffix = 1181774702
		idPrefixSuffixReference = 1181774706
		idPrefixSuffixMarker = 1181774708
		idPrefixSuffixBoth = 1181774690
	End Enum

	Public Enum idFootnoteRestarting
		idDontRestart = 1180988019
		idPageRestart = 1181774451
		idSpreadRestart = 1181971059
		idSectionRestart = 1181053555
	End Enum

	Public Enum idFrameTypes
		idTextFrameType = 1417176692
		idFrameGridType = 1179087984
		idUnknown = 1433299822
	End Enum

	Public Enum idGIFOptionsPalette
		idAdaptivePalette = 1886151024
		idMacintoshPalette = 1886154096
		idWebPalette = 1886156656
		idWindowsPalette = 1886156644
	End Enum

	Public Enum idGlobalClashResolutionStrategy
		idLoadAllWithOverwrite = 1279350607
		idLoadAllWithRename = 1279350610
		idDoNotLoadTheStyle = 1147495276
	End Enum

	''' <summary>
	''' idInheritZoom, idFitWindow, idFitWidth and idFitVisible have the same codes as in
	''' idHyperlinkDestinationPageSetting. idActualSize exists only here, and idFixed, idFitView and
	''' idFitHeight exist only there, so those values do not survive a numeric cast.
	''' </summary>
	Public Enum idGoToZoomOptions
		idInheritZoom = 1212437370
		idFitWindow = 1212437367
		idFitWidth = 1212437335
		idFitVisible = 1212437334
		idActualSize = 2053206906
	End Enum

	Public Enum idGradientType
		idLinear = 1635282023
		idRadial = 1918985319
	End Enum

	Public Enum idGridAlignment
		idNone = 1852796517
		idAlignBaseline = 1247896172
		idAlignEmTop = 1247900784
		idAlignEmCenter = 1247896436
		idAlignEmBottom = 1247896173
		idAlignICFTop = 1248425072
		idAlignICFBottom = 1248420461
		idOff = 1867889510
		idOneCharacter = 1867888323
		idTwoCharacters = 1867889471
	End Enum

	Public Enum idGridViewSettings
		idGridViewEnum = 1783064438
		idZnViewEnum = 1783069302
		idAlignViewEnum = 1783062902
		idGridAndZnViewEnum = 1783064442
	End Enum

	Public Enum idHeaderFooterBreakTypes
		idInAllTextColumns = 1231115363
		idOncePerTextFrame = 1332761702
		idOncePerPage = 1332760673
	End Enum

	Public Enum idHorizontalAlignment
		idRightAlign = 1919379572
		idLeftAlign = 1818584692
		idCenterAlign = 1667591796
		idTextAlign = 1954046316
	End Enum

	''' <summary>
	''' Both members match idFlip and idFlipItemOptions, so a value of this type always converts by
	''' number into either enum.
	''' </summary>
	Public Enum idHorizontalOrVertical
		idHorizontal = 1752134266
		idVertical = 1986359924
	End Enum

	Public Enum idHyperlinkAppearanceHighlight
		idNone = 1852796517
		idInvert = 1853256308
		idOutline = 1869900910
		idInset = 1853056372
	End Enum

	Public Enum idHyperlinkAppearanceStyle
		idSolid = 1936682084
		idDashed = 1684108136
	End Enum

	Public Enum idHyperlinkAppearanceWidth
		idThin = 1952999790
		idMedium = 1701727588
		idThick = 1952999787
	End Enum

	Public Enum idHyperlinkDestinationPageSetting
		idFixed = 1212437350
		idFitView = 1212437366
		idFitWindow = 1212437367
		idFitWidth = 1212437335
		idFitHeight = 1212437352
		idFitVisible = 1212437334
		idInheritZoom = 1212437370
	End Enum

	Public Enum idICCProfiles
		idIncludeNone = 1229144942
		idIncludeAll = 1229144929
		idIncludeTagged = 1229144948
		idIncludeRGBAndTagged = 1229144946
	End Enum

	Public Enum idImageConversion
		idAutomatic = 1768059764
		idJPEG = 1785751398
		idGIF = 1734960742
	End Enum

	Public Enum idImageDataTypes
		idAllImageData = 1853058416
		idOptimizedSubsampling = 1869640563
		idProxyImageData = 1819243130
		idNone = 1852796517
	End Enum

	Public Enum idImportFormat
		idCharacterStylesFormat = 1131565940
		idParagraphStylesFormat = 1885885300
		idTextStylesFormat = 1668305780
		idTOCStylesFormat = 1415795572
		idNamedGridsFormat = 1315394420
		idObjectStylesFormat = 1332368244
		idStrokeStylesFormat = 1817408620
	End Enum

	Public Enum idImportPlatform
		idMacintosh = 1296130931
		idPC = 1466852474
	End Enum

	''' <summary>
	''' Declared order is not numeric order: idCanary is 1766026873, while the next member, idLemon,
	''' is 1766616430. Sorting by value reorders the list, and ToString still returns the member
	''' name for each defined code.
	''' </summary>
	Public Enum idInCopyUIColors
		idCanary = 1766026873
		idLemon = 1766616430
		idElectrolyte = 1766157411
		idLime = 1766615405
		idForest = 1766224756
		idLichen = 1766615395
		idJade = 1766482276
		idAqua = 1765896545
		idCirrus = 1766025586
		idEther = 1766159464
		idSlate = 1767074932
		idUltramarine = 1767205997
		idMidnight = 1766680932
		idBlueberry = 1765960802
		idEggplant = 1766156135
		idGrape = 1766290032
		idFuchsia = 1766225267
		idIris = 1766421107
		idCarnation = 1766023538
		idMocha = 1766682467
		idWheat = 1767336037
		idMustard = 1766684019
		idAmber = 1765895522
		idCornstarch = 1766027886
		idPowder = 1766879095
		idSmoke = 1767075179
		idGraphite = 1766289512
		idGunmetal = 1766290798
		idLightBlue = 1766613612
		idRed = 1767007588
		idGreen = 1766290030
		idBlue = 1765960821
		idYellow = 1767468151
		idMagenta = 1766680430
		idCyan = 1766029678
		idGray = 1766290041
		idBlack = 1765960811
		idOrange = 1766814318
		idDarkGreen = 1766090610
		idTeal = 1767138668
		idTan = 1767137646
		idBrown = 1765962350
		idViolet = 1767271540
		idGold = 1766288484
		idDarkBlue = 1766089324
		idPink = 1766878827
		idLavender = 1766618734
		idBrickRed = 1765962340
		idOliveGreen = 1766812790
		idPeach = 1766876008
		idBurgundy = 1765962343
		idGrassGreen = 1766287218
		idOchre = 1766810482
		idPurple = 1766879856
		idLightGray = 1766614898
		idCharcoal = 1766025324
		idGridBlue = 1766285932
		idGridOrange = 1766289266
		idFiesta = 1766222181
		idLightOlive = 1766616940
		idLipstick = 1766615408
		idCuteTeal = 1766028396
		idSulphur = 1767077228
		idGridGreen = 1766286439
		idWhite = 1767336052
	End Enum

	Public Enum idIndexCapitalizationOptions
		idSelectedEntry = 1398042725
		idIncludeSubentries = 1767072325
		idAllLevel1Entries = 1095517556
		idAllEntries = 1097624645
	End Enum

	Public Enum idIndexFormat
		idRuninFormat = 1382631782
		idNestedFormat = 1316243814
	End Enum

	Public Enum idInkTypes
		idNormal = 1852797549
		idOpaque = 1769230192
		idTransparent = 1769231474
		idOpaqueIgnore = 1769228647
	End Enum

	Public Enum idJPEGOptionsFormat
		idBaselineEncoding = 1785751394
		idProgressiveEncoding = 1785751408
	End Enum

	''' <summary>
	''' idHigh (1701726313) is below idLow (1701727351), so these qualities cannot be ranked with a
	''' comparison on the enum value.
	''' </summary>
	Public Enum idJPEGOptionsQuality
		idLow = 1701727351
		idMedium = 1701727588
		idHigh = 1701726313
		idMaximum = 1701727608
	End Enum

	Public Enum idJustification
		idLeftAlign = 1818584692
		idCenterAlign = 1667591796
		idRightAlign = 1919379572
		idLeftJustified = 1818915700
		idRightJustified = 1919578996
		idCenterJustified = 1667920756
		idFullyJustified = 1718971500
		idToBindingSide = 1630691955
		idAwayFromBindingSide = 1633772147
	End Enum

	Public Enum idKentenCharacter
		idNone = 1852796517
		idKentenSesameDot = 1248551795
		idKentenWhiteSesameDot = 1248551799
		idKentenBlackCircle = 1248551523
		idKentenWhiteCircle = 1248556899
		idKentenBlackTriangle = 1248551540
		idKentenWhiteTriangle = 1248556916
		idKentenBullseye = 1248551525
		idKentenFisheye = 1248552549
		idKentenSmallBlackCircle = 1248555875
		idKentenSmallWhiteCircle = 1248555895
		idCustom = 1131639917
		idKTriangle = 1818463084
		idKSesame = 1819111276
		idKDot = 1818521140
		idKCircle = 1818520412
		idKDoubleCircle = 1818520420
		idKHalfCircle = 1818521196
	End Enum

	Public Enum idKinsokuHangTypes
		idNone = 1852796517
		idKinsokuHangRegular = 1248553074
		idKinsokuHangForce = 1248553062
		idPlainText = 1886611316
		idPlainTextKeepAll = 1886823023
	End Enum

	Public Enum idKinsokuSet
		idNothing = 1851876449
		idHardKinsoku = 1248357235
		idSoftKinsoku = 1249078131
		idKoreanKinsoku = 1263692659
		idSimplifiedChineseKinsoku = 1396927347
		idTraditionalChineseKinsoku = 1413704563
	End Enum

	Public Enum idKinsokuType
		idKinsokuPushInFirst = 1248553318
		idKinsokuPushOutFirst = 1248554854
		idKinsokuPushOutOnly = 1248554863
		idKinsokuPrioritizeAdjustmentAmount = 1248553313
		idPushIn = 1784827502
		idPushOut = 1886941806
	End Enum

	Public Enum idLeading
		idAuto = 1635019116
	End Enum

	''' <summary>
	''' Two naming groups sit together here, the idLeadingModel-prefixed members and shorter ones
	''' such as idRoman and idJis, and all of their codes are distinct within the enum.
	''' </summary>
	Public Enum idLeadingModel
		idLeadingModelRoman = 1248619858
		idLeadingModelAkiBelow = 1248616802
		idLeadingModelAkiAbove = 1248616801
		idLeadingModelCenter = 1248619875
		idLeadingModelCenterDown = 1248617316
		idRoman = 1836409697
		idIdeographicLeft = 1835365201
		idIdeographicCenter = 1935830633
		idIdeographicRight = 1768711777
		idJis = 1852261217
	End Enum

	Public Enum idLineAlignment
		idLeftOrTopLineAlign = 1818324084
		idCenterLineAlign = 1818321774
		idRightOrBottomLineAlign = 1818325602
		idLeftOrTopLineJustify = 1819047018
		idCenterLineJustify = 1818455658
		idRightOrBottomLineJustify = 1819435626
		idFullLineJustify = 1818651754
	End Enum

	Public Enum idLinkStatus
		idNormal = 1852797549
		idLinkOutOfDate = 1819242340
		idLinkMissing = 1819109747
		idLinkEmbedded = 1282237028
	End Enum

	Public Enum idLinkStockState
		idLinkIsNotStock = 1819177835
		idLinkIsStockComp = 1819503459
		idLinkIsStockHighResolution = 1819503464
	End Enum

	Public Enum idListAlignment
		idHangingList = 1651851592
		idFlushLeftList = 1651851622
		idCustomAlignedList = 1651851619
	End Enum

	Public Enum idListType
		idNoList = 1280601711
		idBulletList = 1280598644
		idNumberedList = 1280601709
	End Enum

	''' <summary>
	''' Sorting by value places idInternationalEnglishLocale (1279477097) before idEnglishLocale
	''' (1279477102) and idJapaneseLocale (1279478384) between idItalianLocale and
	''' idPortugueseLocale, so declared order is not numeric order.
	''' </summary>
	Public Enum idLocale
		idDanishLocale = 1279476846
		idEnglishLocale = 1279477102
		idInternationalEnglishLocale = 1279477097
		idFinnishLocale = 1279477358
		idFrenchLocale = 1279477362
		idGermanLocale = 1279477613
		idItalianLocale = 1279478132
		idPortugueseLocale = 1279479911
		idSpanishLocale = 1279480688
		idSwedishLocale = 1279480695
		idJapaneseLocale = 1279478384
	End Enum

	''' <summary>
	''' idUnknown has the same code as in idCopyrightStatus, idFontStatus and idFrameTypes, so an
	''' unknown value converts by number between these enums.
	''' </summary>
	Public Enum idLocationOptions
		idBefore = 1650812527
		idAfter = 1634104421
		idAtEnd = 1701733408
		idAtBeginning = 1650945639
		idUnknown = 1433299822
	End Enum

	''' <summary>
	''' These codes, from 808807789 to 892350576, sit far below the range of every other enum here.
	''' idP05mm, declared fourth, has the smallest value, so numeric order does not follow declared
	''' order.
	''' </summary>
	Public Enum idMarkLineWeight
		idP125pt = 825374064
		idP25pt = 842346608
		idP50pt = 892350576
		idP05mm = 808807789
		idP07mm = 808938861
		idP10mm = 825257325
		idP15mm = 825585005
		idP20mm = 842034541
		idP30mm = 858811757
	End Enum

	Public Enum idMarkTypes
		idDefault = 1147563124
		idJMarkWithCircle = 1785558883
		idJMarkWithoutCircle = 1785556579
	End Enum

	''' <summary>
	''' idInches and idInchesDecimal differ by just 1 (2053729891 and 2053729892). idCustom has the
	''' same code as idKentenCharacter.idCustom. idQ, 2054255973, is the largest code in the
	''' namespace and is still below Integer.MaxValue (2147483647), so the default Integer
	''' underlying type holds every member.
	''' </summary>
	Public Enum idMeasurementUnits
		idPoints = 2054188905
		idPicas = 2054187363
		idInches = 2053729891
		idInchesDecimal = 2053729892
		idMillimeters = 2053991795
		idCentimeters = 2053336435
		idCiceros = 2053335395
		idQ = 2054255973
		idHa = 1516790048
		idAmericanPoints = 1514238068
		idCustom = 1131639917
	End Enum

	''' <summary>
	''' The members from 1246572593 to 1246572601 are consecutive, but idLineEndAllOneEmEnum then
	''' jumps to 1246572848, so an index computed as value minus 1246572593 breaks past that point.
	''' idNothing has the same code as idKinsokuSet.idNothing.
	''' </summary>
	Public Enum idMojikumiTableDefaults
		idNothing = 1851876449
		idLineEndAllOneHalfEmEnum = 1246572593
		idOneEmIndentLineEndUkeOneHalfEmEnum = 1246572594
		idOneOrOneHalfEmIndentLineEndUkeOneHalfEmEnum = 1246572595
		idOneOrOneHalfEmIndentLineEndAllOneEmEnum = 1246572596
		idOneEmIndentLineEndAllOneEmEnum = 1246572597
		idOneEmIndentLineEndAllNoFloatEnum = 1246572598
		idOneEmIndentLineEndUkeNoFloatEnum = 1246572599
		idOneOrOneHalfEmIndentLineEndUkeNoFloatEnum = 1246572600
		idOneEmIndentLineEndAllOneHalfEmEnum = 1246572601
		idLineEndAllOneEmEnum = 1246572848
		idLineEndUkeNoFloatEnum = 1246572849
		idOneOrOneHalfEmIndentLineEndPeriodOneEmEnum = 1246572850
		idOneEmIndentLineEndPeriodOneEmEnum = 1246572851
		idLineEndPeriodOneEmEnum = 1246572852
	End Enum

End Namespace
