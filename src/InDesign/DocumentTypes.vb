Namespace InDesign
    
    ''' <summary>
    ''' Every member in this file has an explicit value, and that integer is what crosses the COM
    ''' boundary. Never edit or renumber a value. The values are not consecutive, so no code may
    ''' loop over a range or compute one member by adding to another.
    ''' </summary>
    Public Enum idMonoBitmapCompression
         ''' <summary>
         ''' 1852796517 is also idNone in many other enums below. A None read from one property
         ''' therefore equals None in another once both are converted to Integer.
         ''' </summary>
         idNone = 1852796517
        
         ''' <summary>
         ''' idCCIT3 and idCCIT4 are exactly one apart, 1128879155 and 1128879156, but no other pair
         ''' in this enum follows that step. A member value therefore cannot be computed from its
         ''' neighbour, and each member must be referred to by name.
         ''' </summary>
         idCCIT3 = 1128879155
        
         idCCIT4 = 1128879156
        
         ''' <summary>
         ''' No value here equals any member of idPDFCompressionType. A PDF compression setting and
         ''' a monochrome bitmap compression cannot be converted into each other by value, so any
         ''' mapping between them has to go member by member.
         ''' </summary>
         idZip = 2053730371
        
         idRunLength = 1919839299
    End Enum
    
    ''' <summary>
    ''' idSoundPosterTypes holds a subset of these values: idNone, idStandard and idProxyImage. A
    ''' sound poster value always converts to a defined member here, but idFromMovie has no
    ''' counterpart there.
    ''' </summary>
    Public Enum idMoviePosterTypes
         idNone = 1852796517
        
         idStandard = 2020623970
        
         ''' <summary>
         ''' Converting idFromMovie, 1298558310, to idSoundPosterTypes with CType raises no error.
         ''' It silently yields a value that Enum.IsDefined reports as undefined and whose ToString
         ''' is the bare number, so check such a value before passing it on.
         ''' </summary>
         idFromMovie = 1298558310
        
         idProxyImage = 1299216505
    End Enum
    
    ''' <summary>
    ''' idForcedLineBreak through idSectionMarker reuse the values of the matching members of
    ''' idSpecialCharacters, so those can be converted by value. idSentence through idDropcap exist
    ''' only in this list.
    ''' </summary>
    Public Enum idNestedStyleDelimiters
         ''' <summary>
         ''' idSentence through idDropcap lie between 1380541507 and 1380541559, but not in
         ''' declaration order. idDropcap is the lowest and idAnyWord the highest, so
         ''' Enum.GetValues, which sorts by value, lists idDropcap first.
         ''' </summary>
         idSentence = 1380541555
        
         idAnyWord = 1380541559
        
         idAnyCharacter = 1380541539
        
         idLetters = 1380541548
        
         idDigits = 1380541540
        
         idTabs = 1380541556
        
         idInlineGraphic = 1380541545
        
         idDropcap = 1380541507
        
         ''' <summary>
         ''' A worked example of the shared values: CType(idNestedStyleDelimiters.idEmSpace,
         ''' idSpecialCharacters) gives idSpecialCharacters.idEmSpace because both are 1397058899.
         ''' The same cast of idSentence gives an undefined idSpecialCharacters value rather than an
         ''' error.
         ''' </summary>
         idForcedLineBreak = 1397124194
        
         idEndNestedStyle = 1396855379
        
         idIndentHereTab = 1397319796
        
         idEmSpace = 1397058899
        
         idEnSpace = 1397059155
        
         idNonbreakingSpace = 1397645907
        
         idAutoPageNumber = 1396797550
        
         idSectionMarker = 1400073805
    End Enum
    
    ''' <summary>
    ''' Assigning Nothing to a variable of this type gives 0, not idNothing, 1851876449, so
    ''' idNothing must be named. The same default applies to every enum in this file, and none of
    ''' them has a member equal to 0. A field or array element that was never assigned therefore
    ''' holds an undefined value.
    ''' </summary>
    Public Enum idNothingEnum
         idNothing = 1851876449
    End Enum
    
    ''' <summary>
    ''' idPageNumberStyle has the same values minus the two Katakana members. A page number style
    ''' always converts to a defined member here, while idKatakanaModern and idKatakanaTraditional
    ''' are undefined there.
    ''' </summary>
    Public Enum idNumberingStyle
         ''' <summary>
         ''' Declaration order is not value order here. idKatakanaModern, 1265920877, is the
         ''' smallest and idArabic, 1298231906, the largest, so comparing two numbering styles with
         ''' &lt; or &gt; says nothing about their position in this list.
         ''' </summary>
         idUpperRoman = 1297247605
        
         idLowerRoman = 1297247596
        
         idUpperLetters = 1296855669
        
         idLowerLetters = 1296855660
        
         idArabic = 1298231906
        
         idKatakanaModern = 1265920877
        
         idKatakanaTraditional = 1265920884
        
         idKanji = 1296788073
        
         idDoubleLeadingZeros = 1296329850
        
         idTripleLeadingZeros = 1297378426
    End Enum
    
    ''' <summary>
    ''' These four figure styles do not share values with the matching Feature members of
    ''' idOpenTypeFeature, so they cannot be cast between the two enums. For example,
    ''' idTabularLining is 1330931316 and idTabularLiningFeature is 1330931284. idDefault is the
    ''' default value 1147563124 that several other enums share.
    ''' </summary>
    Public Enum idOTFFigureStyle
         idTabularLining = 1330931316
        
         idProportionalOldstyle = 1330933619
        
         idProportionalLining = 1330932848
        
         idTabularOldstyle = 1330933620
        
         idDefault = 1147563124
         ''' <summary>
         ''' idOTFTabular and idOTFProportional, 1332114292 and 1332113264, sit after idDefault.
         ''' Like the four figure styles above, they equal no member of idOpenTypeFeature, so they
         ''' also need a name-based mapping rather than a cast.
         ''' </summary>
         idOTFTabular = 1332114292
         idOTFProportional = 1332113264
    End Enum
    
    Public Enum idOpenTypeFeature
         ''' <summary>
         ''' idLow is the only member here without the Feature suffix, and its value 1701727351
         ''' occurs in no other enum in this file.
         ''' </summary>
         idLow = 1701727351
        
         idDiscretionaryLigaturesFeature = 1330930764
        
         idFractionsFeature = 1330931282
        
         idOrdinalFeature = 1330933586
        
         idSwashFeature = 1330934615
        
         idTitlingFeature = 1330934857
        
         idContextualAlternatesFeature = 1330930497
        
         idAllSmallCapsFeature = 1664250691
        
         idSuperscriptFeature = 1884247123
        
         idSubscriptFeature = 1884247106
        
         idNumeratorFeature = 1884247118
        
         idDenominatorFeature = 1884247108
        
         idTabularLiningFeature = 1330931284
        
         idProportionalOldstyleFeature = 1330933587
        
         idProportionalLiningFeature = 1330932816
        
         idTabularOldstyleFeature = 1330933588
        
         idDefaultFigureStyleFeature = 1330931268
    End Enum
    
    ''' <summary>
    ''' idAll, 1634495520, is also the only member of idSelectAll and a member of idSequences.
    ''' </summary>
    Public Enum idOverrideType
         idAll = 1634495520
        
         idCharacterOnly = 1667789423
        
         idParagraphOnly = 1885434479
    End Enum
    
    ''' <summary>
    ''' None of these values equals a member of idProfile or idPDFProfileSelector, so a color space
    ''' value cannot be passed by value where a profile choice is expected.
    ''' </summary>
    Public Enum idPDFColorSpace
         idRGB = 1666336578
        
         idCMYK = 1129142603
        
         idUnchangedColorSpace = 1970161251
        
         idRepurposeRGB = 1917994818
        
         idRepurposeCMYK = 1917013337
    End Enum
    
    ''' <summary>
    ''' idCompressNone, 1131368047, is not the shared none value 1852796517, so it never compares
    ''' equal to an idNone from another enum, even after both are converted to Integer.
    ''' </summary>
    Public Enum idPDFCompressionType
         idCompressNone = 1131368047
        
         idCompressStructure = 1131369332
        
         idCompressObjects = 1131368290
    End Enum
    
    Public Enum idPDFContentToEmbed
         idUseObjectSettings = 1164791635
        
         idLinkAll = 1164790849
        
         idEmbedAll = 1164788076
    End Enum
    
    ''' <summary>
    ''' The six values fall within a span of 19, from idCropArt at 1131573313 to idCropTrim at
    ''' 1131573332. Their order does not match the declaration, so sorting by value reorders the
    ''' crop options.
    ''' </summary>
    Public Enum idPDFCrop
         idCropContent = 1131573315
        
         idCropArt = 1131573313
        
         idCropPDF = 1131573328
        
         idCropTrim = 1131573332
        
         idCropBleed = 1131573314
        
         idCropMedia = 1131573325
    End Enum
    
    ''' <summary>
    ''' Declaration order is not numeric order. idP05mm, 808807789, is the smallest value yet is
    ''' declared last, and idP50pt, 892350576, is the largest. Neither sorting nor comparing values
    ''' ranks these members as they are listed.
    ''' </summary>
    Public Enum idPDFMarkWeight
         idP125pt = 825374064
        
         idP25pt = 842346608
        
         idP50pt = 892350576
        
         idP10mm = 825257325
        
         idP15mm = 825585005
        
         idP20mm = 842034541
        
         idP30mm = 858811757
        
         idP05mm = 808807789
        
         idP07mm = 808938861
    End Enum
    
    ''' <summary>
    ''' idUseDocument and idWorking match the same-named members of idProfile, and idUseDocument
    ''' also matches idSourceSpaces. The other members here have no counterpart.
    ''' </summary>
    Public Enum idPDFProfileSelector
         idUseNoProfile = 1851868240
        
         idUseMonitorProfile = 1836008528
        
         idUseDocument = 1967419235
        
         idWorking = 1466921579
    End Enum
    
    ''' <summary>
    ''' The four standard members, from 1395745075 to 1398289203, match no member of any other enum
    ''' here. Only idNone, 1852796517, carries across, for example to idPreviewTypes.idNone.
    ''' </summary>
    Public Enum idPDFXStandards
         idNone = 1852796517
        
         idPDFX1a2001Standard = 1396912481
        
         idPDFX32002Standard = 1396922419
        
         idPDFX1a2003Standard = 1395745075
        
         idPDFX32003Standard = 1398289203
    End Enum
    
    Public Enum idPPDValues
         idDeviceIndependent = 1684367716
    End Enum
    
    ''' <summary>
    ''' idRightToLeft, 1920232546, and idLeftToRight, 1819570786, occur only here. idDefault is the
    ''' shared 1147563124, so idPrinterPresetTypes.idDefault converted to this enum stays defined,
    ''' while idCustom becomes undefined.
    ''' </summary>
    Public Enum idPageBindingOptions
         idDefault = 1147563124
        
         idRightToLeft = 1920232546
        
         idLeftToRight = 1819570786
    End Enum
    
    ''' <summary>
    ''' Of the three positions, only idNone has an equal elsewhere. idAfterEntry and idBeforeEntry,
    ''' 1634100590 and 1650877806, appear in no other enum here.
    ''' </summary>
    Public Enum idPageNumberPosition
         idAfterEntry = 1634100590
        
         idBeforeEntry = 1650877806
        
         idNone = 1852796517
    End Enum
    
    Public Enum idPageNumberStyle
         idUpperRoman = 1297247605
        
         idLowerRoman = 1297247596
        
         idUpperLetters = 1296855669
        
         idLowerLetters = 1296855660
        
         idArabic = 1298231906
        
         idKanji = 1296788073
        
         idDoubleLeadingZeros = 1296329850
        
         idTripleLeadingZeros = 1297378426
    End Enum
    
    Public Enum idPageNumberingOptions
         idSection = 1935897710
        
         idAbsolute = 1096971116
    End Enum
    
    ''' <summary>
    ''' Member order differs from idPrintPageOrientation, but the values for portrait and landscape
    ''' agree. Any value from this enum converts to a defined member there; the two Reverse members
    ''' have no counterpart here.
    ''' </summary>
    Public Enum idPageOrientation
         ''' <summary>
         ''' Enum.GetValues sorts by value, so it returns idPortrait, 1751738216, before
         ''' idLandscape, 2003395685, both here and in idPrintPageOrientation, whatever the
         ''' declaration order.
         ''' </summary>
         idLandscape = 2003395685
        
         idPortrait = 1751738216
    End Enum
    
    ''' <summary>
    ''' Sorted by value, the members come out as idCentered (1668183106), idCenterHorizontally
    ''' (1668183112), idUpperLeft (1668183118) and idCenterVertically (1668183126), which is not the
    ''' declared order.
    ''' </summary>
    Public Enum idPagePositions
         idUpperLeft = 1668183118
        
         idCenterHorizontally = 1668183112
        
         idCenterVertically = 1668183126
        
         idCentered = 1668183106
    End Enum
    
    ''' <summary>
    ''' idPageRange has one member, as do idPaperSize, idPPDValues, idPrinter, idSelectAll,
    ''' idTextFrameContents and idNothingEnum. For each of these, only that single value passes
    ''' Enum.IsDefined, and any other Integer converted to the type is undefined.
    ''' </summary>
    Public Enum idPageRange
         idAllPages = 1886547553
    End Enum
    
    Public Enum idPageReferenceType
         idCurrentPage = 1668444263
        
         idToNextStyleChange = 1953395555
        
         idToNextUseOfStyle = 1953396083
        
         idToEndOfStory = 1701802868
        
         idToEndOfDocument = 1701799011
        
         idToEndOfSection = 1701802851
        
         idForNextNParagraphs = 1718513778
        
         idForNextNPages = 1718513767
        
         idSuppressPageNumbers = 1852863079
    End Enum
    
    Public Enum idPageSideOptions
         idRightHand = 1919382632
        
         idLeftHand = 1818653800
        
         idSingleSided = 1970496888
    End Enum
    
    Public Enum idPanningTypes
         idNoGreeking = 1699116368
        
         idGreekImages = 1699111248
        
         idGreekImagesAndText = 1699639120
    End Enum
    
    ''' <summary>
    ''' This enum is separate from idPaperSizes, just below. Its idAuto, 1635019116, equals idAuto
    ''' in idTilingTypes and idWarichuAlignment, not anything in idPaperSizes.
    ''' </summary>
    Public Enum idPaperSize
         idAuto = 1635019116
    End Enum
    
    ''' <summary>
    ''' idCustom, 1131639917, is the shared custom value and also appears in idPrinterPresetTypes,
    ''' idProofingType, idScreeening and idSpreadFlattenerLevel. idDefinedByDriver, 1347634290,
    ''' exists only here.
    ''' </summary>
    Public Enum idPaperSizes
         idDefinedByDriver = 1347634290
        
         idCustom = 1131639917
    End Enum
    
    Public Enum idPathType
         idOpenPath = 1869639280
        
         idClosedPath = 1668051812
    End Enum
    
    Public Enum idPathTypeAlignments
         idTopPathAlignment = 1885434975
        
         idBottomPathAlignment = 1885430367
        
         idCenterPathAlignment = 1885430623
    End Enum
    
    Public Enum idPlacedVectorProfilePolicy
         idIgnoreAll = 1148217697
        
         idIgnoreOutputIntent = 1148217711
        
         idHonorAllProfiles = 1148217441
    End Enum
    
    Public Enum idPlayMode
         idOnce = 1399811685
        
         idStayOpen = 1299148910
        
         idRepeatPlay = 1400006000
    End Enum
    
    Public Enum idPlayOperations
         idPlay = 1886151033
        
         idStop = 1937010544
        
         idPause = 1885435251
        
         idResume = 1919251317
    End Enum
    
    Public Enum idPointType
         idLineType = 1818848869
        
         idSmooth = 1936553064
        
         idCorner = 1668443762
    End Enum
    
    Public Enum idPosition
         idNormal = 1852797549
        
         idSuperscript = 1936749411
        
         idSubscript = 1935831907
        
         ''' <summary>
         ''' The OT positions do not equal the matching idOpenTypeFeature members. idOTSuperscript
         ''' is 1884247155 while idSuperscriptFeature is 1884247123, and idOTNumerator is 1884247150
         ''' against 1884247118, so a position cannot be cast to a feature.
         ''' </summary>
         idOTSuperscript = 1884247155
        
         idOTSubscript = 1884247138
        
         idOTNumerator = 1884247150
        
         idOTDenominator = 1884247140
    End Enum
    
    ''' <summary>
    ''' idLevel3 is exactly idLevel2 plus one, 1347636275 against 1347636274, but neither value is
    ''' the level number itself. Code that needs 2 or 3 must map each member by name rather than
    ''' read the integer.
    ''' </summary>
    Public Enum idPostScriptLevels
         idLevel2 = 1347636274
        
         idLevel3 = 1347636275
    End Enum
    
    ''' <summary>
    ''' The values do not grow with the named size. idExtraLarge, 1162629234, is the smallest and
    ''' idMedium, 1701727588, the largest, so a test such as size &gt; idMedium is False for every
    ''' defined member.
    ''' </summary>
    Public Enum idPreviewSizeOptions
         idSmall = 1399672946
        
         idMedium = 1701727588
        
         idLarge = 1281446002
        
         idExtraLarge = 1162629234
    End Enum
    
    Public Enum idPreviewTypes
         idNone = 1852796517
        
         idTIFFPreview = 1164997734
    End Enum
    
    Public Enum idPrintPageOrientation
         idPortrait = 1751738216
        
         idLandscape = 2003395685
        
         idReversePortrait = 1869771376
        
         idReverseLandscape = 1869771372
    End Enum
    
    Public Enum idPrinter
         idPostscriptFile = 1886611052
    End Enum
    
    Public Enum idPrinterPresetTypes
         idDefault = 1147563124
        
         idCustom = 1131639917
    End Enum
    
    ''' <summary>
    ''' idPostScriptCMS, 1970303843, and idNoCMS, 1970499183, exist only here. Converting an
    ''' idProfile value to idPDFProfileSelector therefore keeps a defined result only for
    ''' idUseDocument and idWorking.
    ''' </summary>
    Public Enum idProfile
         idPostScriptCMS = 1970303843
        
         idUseDocument = 1967419235
        
         idWorking = 1466921579
        
         idNoCMS = 1970499183
    End Enum
    
    Public Enum idProofingType
         idProofOff = 1347710822
        
         idDocumentCMYK = 1347708003
        
         idWorkingCMYK = 1347712867
        
         idCustom = 1131639917
    End Enum
    
    Public Enum idRecordSelection
         idAllRecords = 1684881778
        
         idOneRecord = 1684885362
        
         idRange = 1684886130
    End Enum
    
    Public Enum idRecordsPerPage
         idSingleRecord = 1684886386
        
         idMultipleRecord = 1684884850
    End Enum
    
    ''' <summary>
    ''' These values span 1380540771 to 1380545377. That range contains the whole idSentence through
    ''' idDropcap group of idNestedStyleDelimiters without sharing a value with it, so a range test
    ''' cannot tell a rendering intent from a delimiter.
    ''' </summary>
    Public Enum idRenderingIntent
         idUseColorSettings = 1380541299
        
         idPerceptual = 1380544611
        
         idSaturation = 1380545377
        
         idRelativeColorimetric = 1380545123
        
         idAbsoluteColorimetric = 1380540771
    End Enum
    
    Public Enum idRenderingStyle
         idProgressive = 1937134192
        
         idBatch = 1937134178
    End Enum
    
    ''' <summary>
    ''' All three values also appear in idStartParagraph. A repaginate option always converts to a
    ''' defined start position, but not the other way round.
    ''' </summary>
    Public Enum idRepaginateOption
         idNextPage = 1885500011
        
         idNextOddPage = 1332765291
        
         idNextEvenPage = 1164993131
    End Enum
    
    Public Enum idResolveStyleClash
         idResolveClashUseExisting = 2001879877
        
         idResolveClashAutoRename = 2001879873
        
         idResolveClashUseNew = 2001879886
    End Enum
    
    Public Enum idRowTypes
         idBodyRow = 1161982583
        
         idHeaderRow = 1162375799
        
         idFooterRow = 1162244727
        
         idMixedState = 1162703479
    End Enum
    
    Public Enum idRubyAlignments
         idRubyLeft = 1249012838
        
         idRubyCenter = 1249010548
        
         idRubyRight = 1249014388
        
         idRubyFullJustify = 1249011306
        
         idRubyJIS = 1249012339
        
         idRubyEqualAki = 1249011041
        
         idRuby1Aki = 1248997729
         ''' <summary>
         ''' idCenter through idDistributeWithNoSpace lack the idRuby prefix and lie together
         ''' between 1632067171 and 1632067188. The idRuby members run separately from 1248997729 to
         ''' 1249014388, and neither group shares a value with idWarichuAlignment.
         ''' </summary>
         idCenter = 1632067188
         idStartLine = 1632067174
         idDistributeEvenly = 1632067171
         idSingleDistributeEvenly = 1632067173
         idDistributeWithNoSpace = 1632067175
    End Enum
    
    Public Enum idRubyKentenPosition
         idAboveRight = 1248551282
        
         idBelowLeft = 1248551532
    End Enum
    
    Public Enum idRubyOverhang
         idNone = 1852796517
        
         idRubyOverhangOneRuby = 1249013553
        
         idRubyOverhangHalfRuby = 1249013554
        
         idRubyOverhangOneChar = 1249013603
        
         idRubyOverhangHalfChar = 1249011811
        
         idRubyOverhangNoLimit = 1249013621
         idRubyName = 1651850328
         idRubyAnyRuby = 1651051898
         ''' <summary>
         ''' idRubyNone, 1132202337, is a different value from idNone, 1852796517, in this same
         ''' enum. The two None members are not interchangeable, and a comparison against one does
         ''' not match the other.
         ''' </summary>
         idRubyNone = 1132202337
    End Enum
    
    Public Enum idRubyParentSpacing
         idRubyParentNoAdjustment = 1249013345
        
         idRubyParentBothSides = 1249010291
        
         idRubyParent121Aki = 1248997682
        
         idRubyParentEqualAki = 1249014113
        
         idRubyParentFullJustify = 1249014634
    End Enum
    
    Public Enum idRuleWidth
         idTextWidth = 1886681207
        
         idColumnWidth = 1265399652
    End Enum
    
    Public Enum idRulerOrigin
         idSpreadOrigin = 1380143983
        
         idPageOrigin = 1380143215
        
         idSpineOrigin = 1380143984
    End Enum
    
    Public Enum idSampling
         idNone = 1852796517
        
         idDownsample = 1684951917
        
         idSubsample = 1935823725
        
         idBicubicDownsample = 1650742125
    End Enum
    
    ''' <summary>
    ''' These are not Boolean values. Converting True or False to this enum gives -1 or 0, neither
    ''' of which is a member, so idYes, idNo and idAsk must always be named.
    ''' </summary>
    Public Enum idSaveOptions
         idNo = 1852776480
        
         idAsk = 1634954016
        
         idYes = 2036691744
    End Enum
    
    Public Enum idScaleModes
         idScaleWidthHeight = 1935898745
        
         idScaleToFit = 1935897702
    End Enum
    
    ''' <summary>
    ''' idScreeening has exactly the same two members and values as idPrinterPresetTypes, 1147563124
    ''' and 1131639917, so a cast between these two enums keeps every value defined in both
    ''' directions.
    ''' </summary>
    Public Enum idScreeening
         idDefault = 1147563124
        
         idCustom = 1131639917
    End Enum
    
    ''' <summary>
    ''' idUnknown, 1433299822, is shared with idStoryHorizontalOrVertical and idUpdateLinkOptions.
    ''' </summary>
    Public Enum idScriptLanguage
         idVisualBasic = 1447185511
        
         idJavascript = 1246973031
        
         idUnknown = 1433299822
    End Enum
    
    Public Enum idSelectAll
         idAll = 1634495520
    End Enum
    
    Public Enum idSelectionOptions
         idAddTo = 1633969202
        
         idRemoveFrom = 1919249734
        
         idReplaceWith = 1919250519
    End Enum
    
    ''' <summary>
    ''' idOdd and idEven, 1868850208 and 1702258030, differ from idStartParagraph.idOddPage and
    ''' idEvenPage, 1868705138 and 761366131, so a sequence value cannot be cast into a paragraph
    ''' start position.
    ''' </summary>
    Public Enum idSequences
         idAll = 1634495520
        
         idOdd = 1868850208
        
         idEven = 1702258030
    End Enum
    
    Public Enum idShadowMode
         idNone = 1852796517
        
         idDrop = 2020623440
    End Enum
    
    Public Enum idSoundPosterTypes
         idNone = 1852796517
        
         idStandard = 2020623970
        
         idProxyImage = 1299216505
    End Enum
    
    Public Enum idSourceFieldType
         idTextField = 1684886630
        
         idImageField = 1684883814
    End Enum
    
    Public Enum idSourceSpaces
         idUseDocument = 1967419235
        
         idProofSpace = 1886548848
    End Enum
    
    ''' <summary>
    ''' This is the largest set of character values. Eight of its members reuse the values found in
    ''' idNestedStyleDelimiters. The rest, such as the quotes, breaks and idFootnoteSymbol, have no
    ''' delimiter counterpart.
    ''' </summary>
    Public Enum idSpecialCharacters
         idAutoPageNumber = 1396797550
        
         idNextPageNumber = 1397649518
        
         idPreviousPageNumber = 1397780590
        
         idSectionMarker = 1400073805
        
         idBulletCharacter = 1396862068
        
         idCopyrightSymbol = 1396929140
        
         idDegreeSymbol = 1396991858
        
         idEllipsisCharacter = 1397518451
        
         idForcedLineBreak = 1397124194
        
         idParagraphSymbol = 1397776754
        
         idRegisteredTrademark = 1397904493
        
         ''' <summary>
         ''' idSectionSymbol, 1400073811, is not idSectionMarker, 1400073805, declared above. The
         ''' names are close, but the values differ by 6, and only idSectionMarker has an equal in
         ''' idNestedStyleDelimiters.
         ''' </summary>
         idSectionSymbol = 1400073811
        
         idTrademarkSymbol = 1398041963
        
         idRightIndentTab = 1397909876
        
         idIndentHereTab = 1397319796
        
         idEmDash = 1397058884
        
         idEnDash = 1397059140
        
         idDiscretionaryHyphen = 1396983920
        
         idNonbreakingHyphen = 1397645928
        
         idEndNestedStyle = 1396855379
        
         idDoubleLeftQuote = 1396984945
        
         idDoubleRightQuote = 1396986481
        
         idSingleLeftQuote = 1397967985
        
         idSingleRightQuote = 1397969521
        
         idEmSpace = 1397058899
        
         idEnSpace = 1397059155
        
         idFlushSpace = 1397124179
        
         idHairSpace = 1397256787
        
         idNonbreakingSpace = 1397645907
        
         idThinSpace = 1398042195
        
         idFigureSpace = 1397122899
        
         idPunctuationSpace = 1397780051
        
         idColumnBreak = 1396927554
        
         idFrameBreak = 1397125698
        
         idPageBreak = 1397778242
        
         ''' <summary>
         ''' The page break members, idPageBreak 1397778242, idOddPageBreak 1397715010 and
         ''' idEvenPageBreak 1397059650, equal none of the idStartParagraph or idRepaginateOption
         ''' values. A break character therefore does not convert to a start position.
         ''' </summary>
         idOddPageBreak = 1397715010
        
         idEvenPageBreak = 1397059650
        
         idFootnoteSymbol = 1399221837
    End Enum
    
    ''' <summary>
    ''' The three members are the shared default, none and custom values. Comparing against the
    ''' Integer form of idPrinterPresetTypes.idDefault or idCustom gives the same result.
    ''' </summary>
    Public Enum idSpreadFlattenerLevel
         idDefault = 1147563124
        
         idNone = 1852796517
        
         idCustom = 1131639917
    End Enum
    
    ''' <summary>
    ''' The last three members match idRepaginateOption. idAnywhere, idNextColumn and idNextFrame
    ''' exist only here.
    ''' </summary>
    Public Enum idStartParagraph
         idAnywhere = 1851945579
        
         idNextColumn = 1667396203
        
         idNextFrame = 1313235563
        
         idNextPage = 1885500011
        
         idNextOddPage = 1332765291
        
         idNextEvenPage = 1164993131
         ''' <summary>
         ''' The five members from idColumn to idEvenPage have no counterpart in idRepaginateOption
         ''' and do not reuse the values of the idNext members above; for example, idPage is
         ''' 1885824106 while idNextPage is 1885500011. idEvenPage, 761366131, is the smallest value
         ''' in the whole file.
         ''' </summary>
         idColumn = 1667326835
         idFrame = 1717921094
         idPage = 1885824106
         idOddPage = 1868705138
         idEvenPage = 761366131
    End Enum
    
    Public Enum idStateTypes
         idUp = 1181971566
        
         idRollover = 1181971574
        
         idDown = 1181971556
    End Enum
    
    Public Enum idStoryHorizontalOrVertical
         idHorizontal = 1752134266
        
         idVertical = 1986359924
        
         idUnknown = 1433299822
    End Enum
    
    ''' <summary>
    ''' idCenterAlignment, 1936998723, is unrelated to the idCenterAlign value 1667591796 used by
    ''' idTabStopAlignment, idVerticalAlignment and the other alignment enums, so a stroke alignment
    ''' never converts to a defined member there.
    ''' </summary>
    Public Enum idStrokeAlignment
         idCenterAlignment = 1936998723
        
         idInsideAlignment = 1936998729
        
         idOutsideAlignment = 1936998735
    End Enum
    
    Public Enum idStrokeCornerAdjustment
         idNone = 1852796517
        
         idDashes = 1162113896
        
         idGaps = 1164406899
        
         idDashesAndGaps = 1148405616
    End Enum
    
    Public Enum idStrokeOrderTypes
         idRowOnTop = 1936879476
        
         idColumnOnTop = 1935896436
        
         idBestJoins = 1935828330
        
         idIndesign2Compatibility = 1936286819
    End Enum
    
    Public Enum idStyleConflict
         idPublicationDefinition = 1414819940
        
         idTagFileDefinition = 1413903460
    End Enum
    
    Public Enum idStyleFormat
         idInline = 1937131113
        
         idEntity = 1937131109
        
         idCss = 1937131107
        
         idPresentationAttributes = 1937131120
    End Enum
    
    Public Enum idSyncConflictResolution
         idSkipConflicts = 1986216787
        
         idAskAboutConflicts = 1986216769
        
         idPreferLocal = 1986216780
        
         idPreferProject = 1986216784
    End Enum
    
    ''' <summary>
    ''' idLeftAlign, idCenterAlign and idRightAlign equal the same-named members of
    ''' idWarichuAlignment, and idCenterAlign also appears in idVerticalAlignment and
    ''' idVerticalJustification. idCharacterAlign, 1952604515, exists only here.
    ''' </summary>
    Public Enum idTabStopAlignment
         idLeftAlign = 1818584692
        
         idCenterAlign = 1667591796
        
         idRightAlign = 1919379572
        
         idCharacterAlign = 1952604515
    End Enum
    
    Public Enum idTableFormattingOptions
         idExcelFormattedTable = 2020361812
        
         idExcelUnformattedTable = 2020365652
        
         idExcelUnformattedTabbedText = 2018858068
    End Enum
    
    ''' <summary>
    ''' idTagVector has identical member names and values, so a value cast from one to the other
    ''' keeps its number.
    ''' </summary>
    Public Enum idTagRaster
         idGrayOut = 1917284985
        
         idProxy = 1917874808
        
         idHighResolution = 1917348177
        
         idDefault = 1147563124
    End Enum
    
    ''' <summary>
    ''' idUnicode, 1249209961, is shared with idTextExportCharacterSet and idTextImportCharacterSet.
    ''' idAnsi and idGB18030 match idTextImportCharacterSet. idShiftJIS matches idXMLFileEncoding
    ''' but no member of idTextImportCharacterSet.
    ''' </summary>
    Public Enum idTagTextExportCharacterSet
         idASCII = 1095975753
        
         idAnsi = 1095652169
        
         idUnicode = 1249209961
        
         idShiftJIS = 1249077875
        
         idGB18030 = 1416061491
    End Enum
    
    Public Enum idTagTextForm
         idVerbose = 1414821474
        
         idAbbreviated = 1414816098
    End Enum
    
    ''' <summary>
    ''' idOff matches idTrapping.idOff, and idHighQuality matches
    ''' idViewDisplaySettings.idHighQuality. idLowQuality and idMediumQuality have no counterpart
    ''' elsewhere.
    ''' </summary>
    Public Enum idTagTransparency
         idOff = 1330005536
        
         idLowQuality = 1481666146
        
         idMediumQuality = 1481663597
        
         idHighQuality = 1346922866
        
         idDefault = 1147563124
    End Enum
    
    Public Enum idTagVector
         idGrayOut = 1917284985
        
         idProxy = 1917874808
        
         idHighResolution = 1917348177
        
         idDefault = 1147563124
    End Enum
    
    ''' <summary>
    ''' idDefaultPlatform, 1415865972, has no equal in idTagTextExportCharacterSet or
    ''' idTextImportCharacterSet, so only idUnicode survives a cast from this enum into either of
    ''' them.
    ''' </summary>
    Public Enum idTextExportCharacterSet
         idUnicode = 1249209961
        
         idDefaultPlatform = 1415865972
    End Enum
    
    Public Enum idTextFrameContents
         idPlaceholderText = 1346925688
    End Enum
    
    ''' <summary>
    ''' The import list has no member equal to the idShiftJIS value used by the export and XML
    ''' enums. A ShiftJIS value from those enums is therefore undefined here and needs an explicit
    ''' mapping rather than a cast.
    ''' </summary>
    Public Enum idTextImportCharacterSet
         idAnsi = 1095652169
        
         idUnicode = 1249209961
        
         idRecommendShiftJIS83pv = 1412969328
        
         idShiftJIS90pv = 1413034096
        
         idShiftJIS90ms = 1413034093
        
         idGB2312 = 1416061535
        
         idChineseBig5 = 1415799349
        
         idMacintoshCE = 1416446789
        
         idMacintoshCyrillic = 1416446841
        
         idMacintoshGreek = 1416447858
        
         idMacintoshTurkish = 1416451186
        
         idWindowsCyrillic = 1417102201
        
         idWindowsEE = 1417102661
        
         idWindowsGreek = 1417103218
        
         idWindowsTurkish = 1417106549
        
         idGB18030 = 1416061491
        
         idWindowsBaltic = 1417101940
        
         idWindowsCE = 1417102149
    End Enum
    
    Public Enum idTextPathEffects
         idRainbowPathEffect = 1601201778
        
         idSkewPathEffect = 1601201779
        
         idRibbonPathEffect = 1601201715
        
         idStairStepPathEffect = 1601205107
        
         idGravityPathEffect = 1601201767
    End Enum
    
    Public Enum idTextTypeAlignments
         idAscenderTextAlignment = 1952538995
        
         idDescenderTextAlignment = 1952539763
        
         idCenterTextAlignment = 1952539508
        
         idBaselineTextAlignment = 1952539244
        
         idAboveRightEmBoxTextAlignment = 1952543333
        
         idBelowLeftEmBoxTextAlignment = 1952607333
        
         idAboveRightIcfBoxTextAlignment = 1952543337
        
         idBelowLeftIcfBoxTextAlignment = 1952607337
    End Enum
    
    ''' <summary>
    ''' idNextColumnTextWrap, 1853384306, is unrelated to idStartParagraph.idNextColumn, 1667396203.
    ''' Of this enum's members, only idNone has an equal elsewhere in the file.
    ''' </summary>
    Public Enum idTextWrapTypes
         idNone = 1852796517
        
         idJumpObjectTextWrap = 1650552420
        
         idNextColumnTextWrap = 1853384306
        
         idBoundingBoxTextWrap = 1651729523
        
         idContour = 1835233134
        
         idUserModified = 1970498916
    End Enum
    
    ''' <summary>
    ''' The values rise with each member but not in equal steps. idK2x2 is 65536 above idK1x2, while
    ''' each later member is 65537 above the one before, so adding a fixed amount to reach the next
    ''' member gives an undefined value.
    ''' </summary>
    Public Enum idThumbsPerPage
         idK1x2 = 1949399090
        
         idK2x2 = 1949464626
        
         idK3x3 = 1949530163
        
         idK4x4 = 1949595700
        
         idK5x5 = 1949661237
        
         idK6x6 = 1949726774
        
         idK7x7 = 1949792311
    End Enum
    
    Public Enum idTilingTypes
         idAuto = 1635019116
        
         idAutoJustified = 1634366324
        
         idManual = 1835955308
    End Enum
    
    ''' <summary>
    ''' idNormal equals idPosition.idNormal, and idNone is the shared none value.
    ''' </summary>
    Public Enum idToolTipOptions
         idNormal = 1852797549
        
         idNone = 1852796517
        
         idFast = 1180791668
    End Enum
    
    Public Enum idToolsPaletteOptions
         idSingleColumn = 1163092844
        
         idDoubleColumn = 1162109804
        
         idSingleRow = 1163096695
    End Enum
    
    Public Enum idTrapEndTypes
         idMiterTrapEnds = 1953525093
        
         idOverlapTrapEnds = 1953525612
    End Enum
    
    Public Enum idTrapImagePlacementTypes
         idCenterEdges = 1953522542
        
         idChoke = 1953522536
        
         idImageNeutralDensity = 1953525348
        
         idImagesOverSpread = 1953526640
    End Enum
    
    Public Enum idTrapping
         idOff = 1330005536
        
         idApplicationBuiltin = 1114199152
        
         idAdobeInRIP = 1919512660
    End Enum
    
    ''' <summary>
    ''' Sorted by value, these 37 members do not keep their declared order. idBlack, 1765960811, is
    ''' the smallest and idYellow, 1767468151, the largest, so Enum.GetValues starts with idBlack
    ''' rather than idLightBlue. None of these values is shared with any other enum in the file.
    ''' </summary>
    Public Enum idUIColors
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
    
    Public Enum idUpdateLinkOptions
         idUnknown = 1433299822
        
         idApplicationSettings = 1819243873
        
         idKeepOverrides = 1819241327
    End Enum
    
    Public Enum idUserInteractionLevels
         idNeverInteract = 1699640946
        
         idInteractWithAll = 1699311169
        
         idInteractWithAlerts = 1699311170
    End Enum
    
    Public Enum idVersionCueSyncStatus
         idFileDownloaded = 1986220868
        
         idFileUploaded = 1986220885
        
         idFileUnlocked = 1986220876
        
         idFileSkipped = 1986220875
        
         idFileNoChange = 1986220878
    End Enum
    
    Public Enum idVersionState
         idVersionUnknown = 1986221653
        
         idProjectFileNewer = 1986221648
        
         idLocalProjectMatch = 1986221645
        
         idLocalNewer = 1986221644
        
         idVersionConflict = 1986221635
        
         idNoResource = 1986221646
    End Enum
    
    ''' <summary>
    ''' Only idCenterAlign is shared beyond the two vertical enums, with idTabStopAlignment and
    ''' idWarichuAlignment. idTopAlign, 1953460256, and idBottomAlign, 1651471469, occur only in
    ''' idVerticalAlignment and idVerticalJustification.
    ''' </summary>
    Public Enum idVerticalAlignment
         idTopAlign = 1953460256
        
         idBottomAlign = 1651471469
        
         idCenterAlign = 1667591796
    End Enum
    
    ''' <summary>
    ''' idCenterAlign comes before idBottomAlign here, unlike idVerticalAlignment, but the values
    ''' match. Any idVerticalAlignment value converts to a defined member, and idJustifyAlign has no
    ''' counterpart there.
    ''' </summary>
    Public Enum idVerticalJustification
         idTopAlign = 1953460256
        
         idCenterAlign = 1667591796
        
         idBottomAlign = 1651471469
        
         idJustifyAlign = 1785951334
    End Enum
    
    Public Enum idVerticallyRelativeTo
         idColumnEdge = 1095787375
        
         idTextFrame = 1954051174
        
         idPageMargins = 1095789927
        
         idPageEdge = 1095790695
        
         idLineBaseline = 1096180321
        
         idLineXheight = 1096185960
        
         idLineAscent = 1096180083
        
         idCapHeight = 1096185955
        
         idTopOfLeading = 1096180332
    End Enum
    
    ''' <summary>
    ''' idTypical, 1349810544, and idOptimized, 1349480564, exist only here. idHighQuality is the
    ''' one member shared with another enum, idTagTransparency.
    ''' </summary>
    Public Enum idViewDisplaySettings
         idHighQuality = 1346922866
        
         idTypical = 1349810544
        
         idOptimized = 1349480564
    End Enum
    
    ''' <summary>
    ''' idZoomIn, idZoomOut, idFitPage and idActualSize match idZoomOptions. The view-only members,
    ''' from idFullScreen to idRotateCCW, are undefined in idZoomOptions, and that enum adds
    ''' idFitSpread and idShowPasteboard.
    ''' </summary>
    Public Enum idViewZoomStyle
         idFullScreen = 1987733107
        
         idZoomIn = 2053990766
        
         idZoomOut = 2054124916
        
         idFitPage = 2053534832
        
         idActualSize = 2053206906
        
         idFitWidth = 1212437335
        
         idFitVisible = 1212437334
        
         idReflow = 1987736166
        
         idSinglePage = 1987736432
        
         idOneColumn = 1987735395
        
         idTwoColumn = 1987736675
        
         idRotateCW = 1987736163
        
         idRotateCCW = 1987736183
    End Enum
    
    Public Enum idVisibilityInPdf
         idVisibleInPdf = 1180068211
        
         idHiddenInPdf = 1181247844
        
         idVisibleButDoesNotPrintInPdf = 1180061264
        
         idHiddenButPrintableInPdf = 1179140688
    End Enum
    
    Public Enum idWarichuAlignment
         idAuto = 1635019116
        
         idLeftAlign = 1818584692
        
         idCenterAlign = 1667591796
        
         idRightAlign = 1919379572
        
         idFullyJustified = 1718971500
        
         idLeftJustified = 1818915700
        
         idCenterJustified = 1667920756
        
         idRightJustified = 1919578996
         ''' <summary>
         ''' The three idWarichuAlign members carry values apart from the alignment members above.
         ''' idWarichuAlignLeft is 1818521964 whereas idLeftAlign is 1818584692, so the two
         ''' left-named members of this enum are distinct and not interchangeable.
         ''' </summary>
         idWarichuAlignLeft = 1818521964
         idWarichuAlignRight = 1919117164
         idWarichuAlignCenter = 1668334258
    End Enum
    
    ''' <summary>
    ''' idUTF8 and idUTF16, 1937134904 and 1937125686, have no counterpart in any text character set
    ''' enum. Only idShiftJIS converts to a defined member, and then only in
    ''' idTagTextExportCharacterSet.
    ''' </summary>
    Public Enum idXMLFileEncoding
         idUTF8 = 1937134904
        
         idUTF16 = 1937125686
        
         idShiftJIS = 1249077875
    End Enum
    
    Public Enum idXMLImportStyles
         idAppendImport = 1481466217
        
         idMergeImport = 1481469289
    End Enum
    
    Public Enum idZoomOptions
         idZoomIn = 2053990766
        
         idZoomOut = 2054124916
        
         ''' <summary>
         ''' idFitSpread, 2053534835, is 3 above idFitPage, 2053534832, and has no equal in
         ''' idViewZoomStyle. That closeness is no pattern, so neither value can be derived from the
         ''' other.
         ''' </summary>
         idFitSpread = 2053534835
        
         idFitPage = 2053534832
        
         ''' <summary>
         ''' 2054385762 is the largest value in the file and still below Integer.MaxValue,
         ''' 2147483647. A new member above that limit will not compile with the default Integer
         ''' base type.
         ''' </summary>
         idShowPasteboard = 2054385762
        
         ''' <summary>
         ''' Sorted by value, this enum starts with idActualSize, 2053206906, followed by idFitPage,
         ''' idFitSpread, idZoomIn and idZoomOut, with idShowPasteboard last, which differs from the
         ''' declared order.
         ''' </summary>
         idActualSize = 2053206906
    End Enum
End Namespace
