''' <summary>
''' Generated accessor module for the bitmaps embedded in this assembly. HideModuleName lets callers
''' write AppResources.Image001 without naming the module first. Every member is Friend, so nothing
''' outside this assembly can read these images through it. If the generator runs again, hand edits
''' here are replaced.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module AppResources

    ''' <summary>
    ''' Cached manager, left as Nothing until ResourceManager is first read. Every image property
    ''' goes through that getter, so nothing reads this field directly.
    ''' </summary>
    Private resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Nothing by default. Passing Nothing to GetObject makes the lookup use the calling thread's
    ''' CurrentUICulture instead of a fixed culture.
    ''' </summary>
    Private resourceCulture As Global.System.Globalization.CultureInfo

    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' No lock guards this check. Two threads reading the property for the first time at
            ' once can each build a manager, and the field keeps whichever one was assigned last.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' Constructing the manager only records the base name and the assembly. A wrong
                ' base name does not fail here: it throws MissingManifestResourceException later,
                ' at the first GetObject. The name comes from Decode(182) and must match the base
                ' name of the embedded .resources file. Lookups search this assembly and its
                ' satellite assemblies.
                Dim n As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringProtection.StringDecoder.Decode(182), GetType(AppResources).Assembly)
                ' Assigning through a local means the shared field only ever receives a fully
                ' constructed manager, never a partial one.
                resourceMan = n
            End If
            ' Later reads return this same instance, so the base name and assembly are fixed for
            ' the life of the process.
            Return resourceMan
        End Get
    End Property

    '<summary>
    '  Overrides the current thread's CurrentUICulture property for all
    '  resource lookups using this strongly typed resource class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            ' Returns Nothing unless a caller has set a culture. Nothing means lookups follow each
            ' thread's CurrentUICulture.
            Return resourceCulture
        End Get
        Set(value As Global.System.Globalization.CultureInfo)
            ' This field is shared by every thread and every property below. Setting it changes
            ' the language of all later image lookups across the program, not just the current
            ' thread's. Setting it back to Nothing restores the per-thread CurrentUICulture
            ' behavior.
            resourceCulture = value
        End Set
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image001() As System.Drawing.Bitmap
        Get
            ' Every image property follows this pattern: fetch by a name from Decode with a fixed
            ' integer key, using the culture override. GetObject walks the culture fallback chain
            ' down to the neutral resources. If no entry has that name, it returns Nothing rather
            ' than throwing. The keys increase through the file, from 224 here to 2414 in the last
            ' property. Each key is tied to its property, so changing or swapping a key makes the
            ' property return a different image or Nothing.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(224), resourceCulture)
            ' CType lets Nothing through, so callers of any property here must handle a missing
            ' image. If the entry exists but is not a Bitmap, this throws InvalidCastException.
            ' Each read deserializes the stored image again, so keep the result instead of reading
            ' the property in a loop.
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image002() As System.Drawing.Bitmap
        Get
            ' Same lookup as Image001, with its own key of 234. Only the key separates one
            ' property from another.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(234), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Akod() As System.Drawing.Bitmap
        Get
            ' Akod reads its own entry under key 248. Renaming the property does not change which
            ' image it returns; only the key decides that.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(248), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image003() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(260), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Arady() As System.Drawing.Bitmap
        Get
            ' Arady reads the entry under key 272, separate from the numbered images on either
            ' side.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(272), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image004() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(286), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image005() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(306), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image006() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(320), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image007() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(350), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image008() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(370), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Bros() As System.Drawing.Bitmap
        Get
            ' Bros reads the entry under key 384.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(384), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image009() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(396), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image010() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(424), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image011() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(446), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image012() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(462), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image013() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(484), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image014() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(496), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image015() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(510), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image016() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(524), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image017() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(538), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property D() As System.Drawing.Bitmap
        Get
            ' D reads the entry under key 554. The next key, 560, belongs to Image018, so the two
            ' are separate entries even though their keys are close.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(554), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image018() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(560), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Delt() As System.Drawing.Bitmap
        Get
            ' Delt reads the entry under key 584.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(584), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image019() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(596), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image020() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(618), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property EdtSeril() As System.Drawing.Bitmap
        Get
            ' EdtSeril reads the entry under key 628.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(628), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image021() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(648), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image022() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(670), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image023() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(684), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image024() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(706), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image025() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(718), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image026() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(734), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image027() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(740), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image028() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(752), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image029() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(770), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image030() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(784), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image031() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(796), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image032() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(806), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image033() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(816), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image034() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(828), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image035() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(838), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image036() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(856), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image037() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(868), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image038() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(882), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image039() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(896), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image040() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(916), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image041() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(928), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image042() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(942), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image043() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(952), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image044() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(968), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image045() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(988), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image046() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1004), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image047() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1010), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image048() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1028), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image049() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1048), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Lok() As System.Drawing.Bitmap
        Get
            ' Lok reads the entry under key 1066.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1066), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image050() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1076), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image051() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1088), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image052() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1112), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image053() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1136), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image054() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1150), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image055() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1162), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image056() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1176), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image057() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1190), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image058() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1200), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image059() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1220), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image060() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1232), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image061() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1254), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image062() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1264), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image063() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1276), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image064() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1292), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image065() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1308), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image066() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1320), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image067() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1326), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image068() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1336), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image069() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1354), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image070() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1364), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image071() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1376), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Opton() As System.Drawing.Bitmap
        Get
            ' Opton reads the entry under key 1384.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1384), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property P() As System.Drawing.Bitmap
        Get
            ' P reads the entry under key 1398. Its one-letter name says nothing about which image
            ' it returns; the key alone decides.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1398), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image072() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1404), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image073() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1416), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image074() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1428), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image075() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1452), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image076() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1474), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image077() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1484), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image078() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1500), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image079() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1512), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image080() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1526), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image081() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1544), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image082() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1554), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image083() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1572), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image084() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1590), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image085() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1610), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image086() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1620), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image087() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1638), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image088() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1654), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image089() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1672), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image090() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1690), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image091() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1708), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image092() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1724), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image093() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1738), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image094() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1752), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image095() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1770), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image096() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1788), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image097() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1802), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image098() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1816), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image099() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1832), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image100() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1852), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image101() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1868), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image102() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1882), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image103() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1900), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image104() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1916), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image105() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1928), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image106() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1940), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image107() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1954), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image108() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1970), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image109() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1982), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image110() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(1992), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image111() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2006), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image112() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2022), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image113() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2036), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image114() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2050), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image115() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2062), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Sms() As System.Drawing.Bitmap
        Get
            ' Sms reads the entry under key 2070. Sms and Smss use different keys and so read two
            ' separate entries; they cannot be merged without changing what one of them returns.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2070), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image116() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2080), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image117() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2092), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Smss() As System.Drawing.Bitmap
        Get
            ' Smss reads the entry under key 2110, not the one Sms uses.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2110), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image118() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2122), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image119() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2144), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image120() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2156), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image121() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2180), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image122() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2200), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image123() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2218), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image124() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2240), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image125() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2260), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image126() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2268), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image127() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2278), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image128() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2300), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image129() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2310), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image130() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2316), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image131() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2328), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image132() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2342), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image133() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2354), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image134() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2370), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Wa() As System.Drawing.Bitmap
        Get
            ' Wa reads the entry under key 2380.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2380), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image135() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2388), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image136() As System.Drawing.Bitmap
        Get
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2402), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property

    '<summary>
    '  Looks up a localized resource of type System.Drawing.Bitmap.
    '</summary>
    Friend ReadOnly Property Image137() As System.Drawing.Bitmap
        Get
            ' Last accessor; its key, 2414, is the highest in the module. A new image property
            ' needs its own key and must follow the same GetObject and CType pattern so that a
            ' missing entry still comes back as Nothing.
            Dim e As Object = ResourceManager.GetObject(StringProtection.StringDecoder.Decode(2414), resourceCulture)
            Return CType(e, System.Drawing.Bitmap)
        End Get
    End Property
End Module
