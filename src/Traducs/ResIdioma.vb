Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Class ResIdioma
        
        ''' <summary>
        ''' Each property wraps exactly one key, and the literal passed to GetString is the property
        ''' name itself. That match is the only link between the member and its entry in the
        ''' resources. If you rename the property but not the literal, it still compiles and reads
        ''' the old entry. If you change the literal alone, the property reads a different entry or
        ''' none. Properties are ReadOnly and Friend, so the resource text cannot be changed through
        ''' this class, and code outside the assembly cannot reach it.
        ''' </summary>
        Friend Shared ReadOnly Property T1157() As String
            Get
                ' GetString returns Nothing when no entry with this name exists in the resolved
                ' culture or in any fallback. It does not throw in that case, so callers that
                ' format, concatenate or measure the result must cope with Nothing. It throws
                ' InvalidOperationException when the entry exists but is not a string. It throws
                ' MissingManifestResourceException when no resource set can be found at all,
                ' neutral included. The name match is case-sensitive unless the manager's
                ' IgnoreCase is set.
                Return ResourceManager.GetString("T1157", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' Members are in ordinal string order of their names, not numeric order. T1157 is followed
        ''' by T11570 through T11579 and only then by T1158, because "T1157" is a prefix of "T11570"
        ''' and so sorts before it. A new key belongs where that ordering puts it, not at the end of
        ''' the class.
        ''' </summary>
        Friend Shared ReadOnly Property T11570() As String
            Get
                ' Nothing is cached here, so every read repeats the lookup. A caller that stores
                ' the returned string keeps the text of the culture in force at that moment. It
                ' will not follow a later change to the culture field or to the thread's UI
                ' culture.
                Return ResourceManager.GetString("T11570", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' Shared, so the property is read through the class with no instance, as ResIdioma.T11571.
        ''' The empty parentheses are optional in Visual Basic, so ResIdioma.T11571 and
        ''' ResIdioma.T11571() call the same getter. The class sits in the My.Resources namespace,
        ''' so code in the project can also reach it as My.Resources.ResIdioma.T11571.
        ''' </summary>
        Friend Shared ReadOnly Property T11571() As String
            Get
                ' resourceCulture is the one culture argument that every property in the class
                ' passes. When it holds Nothing, GetString uses the calling thread's
                ' CurrentUICulture, so two threads with different UI cultures reading T11571 at
                ' the same time can each get their own language. When it holds a culture, that
                ' culture overrides the thread's setting for every property here at once, because
                ' they all read the same field.
                Return ResourceManager.GetString("T11571", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11572() As String
            Get
                ' GetString walks the culture fallback chain until it finds the name. With the
                ' culture set to es-MX, for example, it tries the es-MX resources, then es, then
                ' the neutral resources of the main assembly, and returns from the first set that
                ' holds T11572. An entry that exists only in the neutral resources therefore comes
                ' back untranslated in every culture rather than as Nothing.
                Return ResourceManager.GetString("T11572", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11573() As String
            Get
                ' GetString is declared to return String, the same type as the property, so Option
                ' Strict On needs no conversion on this line. A caller can assign the result
                ' straight to a String variable or a control's Text. Under Option Strict, a caller
                ' that wants a number from the text must convert it explicitly, for example with
                ' Integer.Parse, and that call fails on Nothing or on text that is not a number.
                Return ResourceManager.GetString("T11573", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11574() As String
            Get
                ' The resource manager keeps each resource set it has loaded, one per culture. The
                ' first read of any property in this class for a new culture may have to locate
                ' and load a satellite assembly, which costs more than later reads. After that,
                ' T11574 and every other key for that culture are looked up in the set already in
                ' memory.
                Return ResourceManager.GetString("T11574", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11575() As String
            Get
                ' Nothing here catches what GetString throws, so an exception raised for T11575
                ' surfaces where the property is read. That can be inside a form's initialization,
                ' a data-binding refresh or a designer evaluating the property, and the stack
                ' trace then leads through this getter.
                Return ResourceManager.GetString("T11575", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11576() As String
            Get
                ' Inside one block the five-digit names share their first five characters and have
                ' the same length, so ordinal order matches numeric order there. T11576 and T11577
                ' differ only in the sixth character, '6' against '7'. The interleaving of short
                ' and long names comes only from names of different length.
                Return ResourceManager.GetString("T11576", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11577() As String
            Get
                ' The text is returned exactly as stored. If an entry holds composite-format
                ' placeholders such as {0}, they are not filled in here, so the caller has to pass
                ' the result to String.Format with its own arguments. String.Format throws
                ' ArgumentNullException when the lookup gave Nothing.
                Return ResourceManager.GetString("T11577", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11578() As String
            Get
                ' The property has a getter only, so an assignment such as ResIdioma.T11578 = "x"
                ' does not compile. Changing what it returns means changing the entry named T11578
                ' in the resources, separately for each culture that carries its own value.
                Return ResourceManager.GetString("T11578", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11579() As String
            Get
                ' T11579 is the tenth five-digit member after T1157, so the run from T11570 to
                ' T11579 has no gap. Callers that name the property are checked by the compiler.
                ' The literal on this line is not checked, so only the property name protects
                ' callers from a mistyped key.
                Return ResourceManager.GetString("T11579", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T1158 comes after T11579 because the comparison reaches the fifth character. "T1158"
        ''' against "T11580" is then decided by length alone, so the four-digit key always leads its
        ''' own block of ten.
        ''' </summary>
        Friend Shared ReadOnly Property T1158() As String
            Get
                Return ResourceManager.GetString("T1158", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11580() As String
            Get
                ' The T1158 block has nine five-digit members: T11580 through T11584, then T11586
                ' through T11589. Within it, ordinal and numeric order agree, as in every block of
                ' same-length names.
                Return ResourceManager.GetString("T11580", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11581() As String
            Get
                Return ResourceManager.GetString("T11581", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11582() As String
            Get
                Return ResourceManager.GetString("T11582", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11583() As String
            Get
                Return ResourceManager.GetString("T11583", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11584() As String
            Get
                Return ResourceManager.GetString("T11584", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11585, so the sequence jumps from T11584 straight to this key. Text
        ''' stored under that name can only be reached by calling GetString with the literal. A
        ''' property for it would sit just above this one.
        ''' </summary>
        Friend Shared ReadOnly Property T11586() As String
            Get
                Return ResourceManager.GetString("T11586", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11587() As String
            Get
                Return ResourceManager.GetString("T11587", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11588() As String
            Get
                Return ResourceManager.GetString("T11588", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11589() As String
            Get
                ' T11589 sorts before T1159 because the fifth characters differ, '8' against '9',
                ' before length is considered. That is why the four-digit T1159 appears here,
                ' after the last T1158x member, and not next to T1158.
                Return ResourceManager.GetString("T11589", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1159() As String
            Get
                ' T1159 heads a full block of ten, T11590 through T11599, which ends where the
                ' three-digit T116 begins.
                Return ResourceManager.GetString("T1159", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11590() As String
            Get
                Return ResourceManager.GetString("T11590", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11591() As String
            Get
                Return ResourceManager.GetString("T11591", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11592() As String
            Get
                Return ResourceManager.GetString("T11592", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11593() As String
            Get
                Return ResourceManager.GetString("T11593", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11594() As String
            Get
                Return ResourceManager.GetString("T11594", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11595() As String
            Get
                Return ResourceManager.GetString("T11595", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11596() As String
            Get
                Return ResourceManager.GetString("T11596", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11597() As String
            Get
                Return ResourceManager.GetString("T11597", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11598() As String
            Get
                Return ResourceManager.GetString("T11598", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11599() As String
            Get
                Return ResourceManager.GetString("T11599", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T116 sorts after T11599 and before T1160. Comparing "T11599" with "T116", the fourth
        ''' character decides ('5' before '6'). "T116" is a prefix of "T1160", so it comes first.
        ''' Short keys are therefore interleaved with long ones, and scanning the file by numeric
        ''' range will miss them.
        ''' </summary>
        Friend Shared ReadOnly Property T116() As String
            Get
                ' Every property passes its own name as the literal and the names are all
                ' distinct, so no entry is read by two properties and no property reads more than
                ' one entry. Changing the text stored under T116 therefore affects only callers of
                ' this member.
                Return ResourceManager.GetString("T116", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1160() As String
            Get
                ' T1160 is the four-digit head of its block and a different key from T116 just
                ' above it. The two names differ only by the trailing 0, so a caller picking from
                ' a completion list can take the wrong one and the compiler will not object.
                Return ResourceManager.GetString("T1160", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11600() As String
            Get
                ' The T1160 block holds all ten five-digit members, T11600 through T11609.
                Return ResourceManager.GetString("T11600", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11601() As String
            Get
                Return ResourceManager.GetString("T11601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11602() As String
            Get
                Return ResourceManager.GetString("T11602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11603() As String
            Get
                Return ResourceManager.GetString("T11603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11604() As String
            Get
                Return ResourceManager.GetString("T11604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11605() As String
            Get
                Return ResourceManager.GetString("T11605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11606() As String
            Get
                Return ResourceManager.GetString("T11606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11607() As String
            Get
                Return ResourceManager.GetString("T11607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11608() As String
            Get
                Return ResourceManager.GetString("T11608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11609() As String
            Get
                Return ResourceManager.GetString("T11609", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T1161. By the ordering rule it would fall between T11609 and T11610,
        ''' and here T11609 is followed directly by this member.
        ''' </summary>
        Friend Shared ReadOnly Property T11610() As String
            Get
                ' The T1161 five-digit members run without a gap from T11610 to T11619, ten in
                ' all.
                Return ResourceManager.GetString("T11610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11611() As String
            Get
                Return ResourceManager.GetString("T11611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11612() As String
            Get
                Return ResourceManager.GetString("T11612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11613() As String
            Get
                ' Member order in the class has no effect on behaviour, because Visual Basic
                ' resolves ResIdioma.T11613 by name wherever it is declared. The ordinal order
                ' kept here matters only to people reading the file and to diffs. A member placed
                ' out of order still works but makes the blocks harder to follow.
                Return ResourceManager.GetString("T11613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11614() As String
            Get
                Return ResourceManager.GetString("T11614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11615() As String
            Get
                Return ResourceManager.GetString("T11615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11616() As String
            Get
                Return ResourceManager.GetString("T11616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11617() As String
            Get
                Return ResourceManager.GetString("T11617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11618() As String
            Get
                Return ResourceManager.GetString("T11618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11619() As String
            Get
                Return ResourceManager.GetString("T11619", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T1162 opens the block whose five-digit keys follow it, T11620 through T11629. The same
        ''' pattern repeats for T1163, T1164, T1165 and onward.
        ''' </summary>
        Friend Shared ReadOnly Property T1162() As String
            Get
                ' T1162 and its ten five-digit followers, T11620 through T11629, all pass the same
                ' culture field. A screen that reads several of them in one pass gets one
                ' consistent language, provided the field is not changed between reads and, while
                ' it holds Nothing, the thread's UI culture stays the same.
                Return ResourceManager.GetString("T1162", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11620() As String
            Get
                Return ResourceManager.GetString("T11620", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11621() As String
            Get
                Return ResourceManager.GetString("T11621", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11622() As String
            Get
                ' If the embedded resources cannot be found under the manager's base name, the
                ' MissingManifestResourceException described above is raised by the first property
                ' read, whichever one it is, and by every later one. Renaming or moving the
                ' resource file therefore breaks T11622 and all its neighbours together, not one
                ' key at a time.
                Return ResourceManager.GetString("T11622", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11623() As String
            Get
                Return ResourceManager.GetString("T11623", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11624() As String
            Get
                Return ResourceManager.GetString("T11624", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11625() As String
            Get
                Return ResourceManager.GetString("T11625", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11626() As String
            Get
                Return ResourceManager.GetString("T11626", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11627() As String
            Get
                Return ResourceManager.GetString("T11627", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11628() As String
            Get
                Return ResourceManager.GetString("T11628", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T11629 is the last member before T1163 because comparing "T11629" with "T1163" is
        ''' settled at the fifth character, '2' against '3'. The sixth character of the longer name
        ''' is never compared.
        ''' </summary>
        Friend Shared ReadOnly Property T11629() As String
            Get
                Return ResourceManager.GetString("T11629", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1163() As String
            Get
                ' T1163 heads a complete block, T11630 through T11639.
                Return ResourceManager.GetString("T1163", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11630() As String
            Get
                Return ResourceManager.GetString("T11630", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11631() As String
            Get
                Return ResourceManager.GetString("T11631", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11632() As String
            Get
                Return ResourceManager.GetString("T11632", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11633() As String
            Get
                ' Friend limits callers to this assembly. Another assembly can read T11633 only if
                ' this assembly grants it access with the InternalsVisibleTo attribute, and then
                ' the same culture rules, Nothing results and exceptions apply there.
                Return ResourceManager.GetString("T11633", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11634() As String
            Get
                Return ResourceManager.GetString("T11634", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11635() As String
            Get
                Return ResourceManager.GetString("T11635", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11636() As String
            Get
                Return ResourceManager.GetString("T11636", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11637() As String
            Get
                Return ResourceManager.GetString("T11637", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11638() As String
            Get
                Return ResourceManager.GetString("T11638", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11639() As String
            Get
                Return ResourceManager.GetString("T11639", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1164() As String
            Get
                ' T1164 heads a complete block, T11640 through T11649.
                Return ResourceManager.GetString("T1164", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11640() As String
            Get
                Return ResourceManager.GetString("T11640", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11641() As String
            Get
                Return ResourceManager.GetString("T11641", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11642() As String
            Get
                Return ResourceManager.GetString("T11642", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11643() As String
            Get
                Return ResourceManager.GetString("T11643", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11644() As String
            Get
                ' Code that chooses a branch by comparing the returned wording with a fixed string
                ' will take different paths in different cultures, since T11645 returns whatever
                ' text the culture in force supplies.
                Return ResourceManager.GetString("T11644", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11645() As String
            Get
                Return ResourceManager.GetString("T11645", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11646() As String
            Get
                Return ResourceManager.GetString("T11646", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11647() As String
            Get
                Return ResourceManager.GetString("T11647", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11648() As String
            Get
                Return ResourceManager.GetString("T11648", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11649() As String
            Get
                Return ResourceManager.GetString("T11649", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1165() As String
            Get
                ' T1165 is followed by nine five-digit members, T11651 through T11659. T1165 and
                ' T1175 are the two four-digit members whose following blocks start at the digit 1
                ' instead of 0.
                Return ResourceManager.GetString("T1165", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11650, so this block starts at T11651. Code that builds a key name
        ''' from a number and looks it up by string gets Nothing for the missing one instead of an
        ''' error.
        ''' </summary>
        Friend Shared ReadOnly Property T11651() As String
            Get
                Return ResourceManager.GetString("T11651", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11652() As String
            Get
                Return ResourceManager.GetString("T11652", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11653() As String
            Get
                Return ResourceManager.GetString("T11653", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11654() As String
            Get
                Return ResourceManager.GetString("T11654", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11655() As String
            Get
                Return ResourceManager.GetString("T11655", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11656() As String
            Get
                ' If the culture field holds CultureInfo.InvariantCulture, the lookup goes
                ' straight to the neutral resources, so T11656 returns the untranslated text
                ' whatever the thread's UI culture is.
                Return ResourceManager.GetString("T11656", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11657() As String
            Get
                Return ResourceManager.GetString("T11657", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11658() As String
            Get
                Return ResourceManager.GetString("T11658", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11659() As String
            Get
                Return ResourceManager.GetString("T11659", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1166() As String
            Get
                ' T1166 heads a complete block, T11660 through T11669.
                Return ResourceManager.GetString("T1166", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11660() As String
            Get
                Return ResourceManager.GetString("T11660", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11661() As String
            Get
                Return ResourceManager.GetString("T11661", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11662() As String
            Get
                Return ResourceManager.GetString("T11662", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11663() As String
            Get
                Return ResourceManager.GetString("T11663", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11664() As String
            Get
                Return ResourceManager.GetString("T11664", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11665() As String
            Get
                Return ResourceManager.GetString("T11665", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11666() As String
            Get
                Return ResourceManager.GetString("T11666", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11667() As String
            Get
                ' Passing a culture to GetString reads in that culture but does not change the
                ' thread's CurrentUICulture. Text on the same screen that is not read through this
                ' class, such as dates formatted by the thread's settings, keeps following the
                ' thread.
                Return ResourceManager.GetString("T11667", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11668() As String
            Get
                Return ResourceManager.GetString("T11668", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11669() As String
            Get
                Return ResourceManager.GetString("T11669", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T1167. It would sort between T11669 and T11670, which are adjacent
        ''' here.
        ''' </summary>
        Friend Shared ReadOnly Property T11670() As String
            Get
                ' The T1167 five-digit members run without a gap from T11670 to T11679, ten in
                ' all.
                Return ResourceManager.GetString("T11670", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11671() As String
            Get
                Return ResourceManager.GetString("T11671", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11672() As String
            Get
                Return ResourceManager.GetString("T11672", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11673() As String
            Get
                Return ResourceManager.GetString("T11673", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11674() As String
            Get
                Return ResourceManager.GetString("T11674", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11675() As String
            Get
                Return ResourceManager.GetString("T11675", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11676() As String
            Get
                Return ResourceManager.GetString("T11676", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11677() As String
            Get
                ' Evaluating T11677 in a debugger watch window runs this getter. It performs a
                ' real lookup and can throw the same exceptions as an ordinary read.
                Return ResourceManager.GetString("T11677", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11678() As String
            Get
                Return ResourceManager.GetString("T11678", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11679() As String
            Get
                Return ResourceManager.GetString("T11679", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T1168 resumes the four-digit pattern after the missing T1167. Only its own block, T11680
        ''' through T11689, follows it before T1169.
        ''' </summary>
        Friend Shared ReadOnly Property T1168() As String
            Get
                ' Ten five-digit members follow T1168, T11680 through T11689.
                Return ResourceManager.GetString("T1168", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11680() As String
            Get
                Return ResourceManager.GetString("T11680", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11681() As String
            Get
                Return ResourceManager.GetString("T11681", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11682() As String
            Get
                Return ResourceManager.GetString("T11682", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11683() As String
            Get
                Return ResourceManager.GetString("T11683", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11684() As String
            Get
                Return ResourceManager.GetString("T11684", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11685() As String
            Get
                Return ResourceManager.GetString("T11685", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11686() As String
            Get
                Return ResourceManager.GetString("T11686", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11687() As String
            Get
                ' The property takes no parameters, so there is no way to ask it for T11687 in a
                ' culture other than the one in force. A caller that needs another language for a
                ' single read has to use a lookup that accepts a culture argument rather than this
                ' property.
                Return ResourceManager.GetString("T11687", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11688() As String
            Get
                Return ResourceManager.GetString("T11688", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11689() As String
            Get
                Return ResourceManager.GetString("T11689", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1169() As String
            Get
                ' T1169 heads the last block before T117: T11690 through T11699, all ten present.
                Return ResourceManager.GetString("T1169", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11690() As String
            Get
                Return ResourceManager.GetString("T11690", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11691() As String
            Get
                Return ResourceManager.GetString("T11691", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11692() As String
            Get
                Return ResourceManager.GetString("T11692", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11693() As String
            Get
                Return ResourceManager.GetString("T11693", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11694() As String
            Get
                Return ResourceManager.GetString("T11694", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11695() As String
            Get
                Return ResourceManager.GetString("T11695", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11696() As String
            Get
                Return ResourceManager.GetString("T11696", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11697() As String
            Get
                ' All properties share the resource manager and the culture field across threads.
                ' A thread that assigns the field changes the language of every later read on
                ' every other thread, including reads of T11697 that other code makes right
                ' afterwards.
                Return ResourceManager.GetString("T11697", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11698() As String
            Get
                Return ResourceManager.GetString("T11698", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11699() As String
            Get
                Return ResourceManager.GetString("T11699", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T117 follows T11699 and precedes T1170 by the same ordinal rule. It is a three-digit key
        ''' sharing its first characters with the T1170 block. A literal mistyped by one trailing
        ''' digit still compiles and quietly reads a different entry, or returns Nothing.
        ''' </summary>
        Friend Shared ReadOnly Property T117() As String
            Get
                Return ResourceManager.GetString("T117", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1170() As String
            Get
                ' T1170 is the four-digit head of a block of ten, T11700 through T11709. It
                ' follows T117, whose name is its first four characters.
                Return ResourceManager.GetString("T1170", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11700() As String
            Get
                Return ResourceManager.GetString("T11700", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11701() As String
            Get
                Return ResourceManager.GetString("T11701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11702() As String
            Get
                Return ResourceManager.GetString("T11702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11703() As String
            Get
                Return ResourceManager.GetString("T11703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11704() As String
            Get
                Return ResourceManager.GetString("T11704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11705() As String
            Get
                ' A culture with no satellite assembly of its own is not an error for the lookup.
                ' The manager moves on to the parent culture and finally to the neutral resources,
                ' so a reader of T11705 in an unsupported language sees the neutral text without
                ' any exception.
                Return ResourceManager.GetString("T11705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11706() As String
            Get
                Return ResourceManager.GetString("T11706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11707() As String
            Get
                Return ResourceManager.GetString("T11707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11708() As String
            Get
                Return ResourceManager.GetString("T11708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11709() As String
            Get
                Return ResourceManager.GetString("T11709", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1171() As String
            Get
                ' The T1171 block has nine five-digit members: T11710 through T11717, then T11719.
                Return ResourceManager.GetString("T1171", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11710() As String
            Get
                Return ResourceManager.GetString("T11710", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11711() As String
            Get
                Return ResourceManager.GetString("T11711", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11712() As String
            Get
                Return ResourceManager.GetString("T11712", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11713() As String
            Get
                Return ResourceManager.GetString("T11713", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11714() As String
            Get
                Return ResourceManager.GetString("T11714", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11715() As String
            Get
                ' Code that enumerates the shared properties of this class by reflection and reads
                ' each one visits exactly one entry per property. Keys stored in the resources
                ' without a property here are not reached that way.
                Return ResourceManager.GetString("T11715", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11716() As String
            Get
                Return ResourceManager.GetString("T11716", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11717() As String
            Get
                Return ResourceManager.GetString("T11717", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11718, so this member follows T11717 directly.
        ''' </summary>
        Friend Shared ReadOnly Property T11719() As String
            Get
                Return ResourceManager.GetString("T11719", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1172() As String
            Get
                ' T1172 is followed by all ten of T11720 through T11729.
                Return ResourceManager.GetString("T1172", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11720() As String
            Get
                Return ResourceManager.GetString("T11720", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11721() As String
            Get
                Return ResourceManager.GetString("T11721", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11722() As String
            Get
                Return ResourceManager.GetString("T11722", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11723() As String
            Get
                Return ResourceManager.GetString("T11723", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11724() As String
            Get
                Return ResourceManager.GetString("T11724", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11725() As String
            Get
                ' A test that checks one language must put that culture in force before reading
                ' T11725. It can do so through the culture field or, while the field holds
                ' Nothing, through the thread's CurrentUICulture. A value read earlier stays in
                ' the language that was in force when it was read.
                Return ResourceManager.GetString("T11725", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11726() As String
            Get
                Return ResourceManager.GetString("T11726", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11727() As String
            Get
                Return ResourceManager.GetString("T11727", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11728() As String
            Get
                Return ResourceManager.GetString("T11728", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11729() As String
            Get
                Return ResourceManager.GetString("T11729", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1173() As String
            Get
                ' The T1173 block has nine five-digit members: T11730 through T11735, then T11737
                ' through T11739.
                Return ResourceManager.GetString("T1173", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11730() As String
            Get
                Return ResourceManager.GetString("T11730", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11731() As String
            Get
                Return ResourceManager.GetString("T11731", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11732() As String
            Get
                Return ResourceManager.GetString("T11732", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11733() As String
            Get
                Return ResourceManager.GetString("T11733", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11734() As String
            Get
                Return ResourceManager.GetString("T11734", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11735() As String
            Get
                ' Whitespace and line breaks stored in the entry come back verbatim. The getter
                ' neither trims nor normalises the text, so layout code working with T11735 sees
                ' exactly what the resource holds.
                Return ResourceManager.GetString("T11735", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11736, so this member follows T11735 directly.
        ''' </summary>
        Friend Shared ReadOnly Property T11737() As String
            Get
                Return ResourceManager.GetString("T11737", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11738() As String
            Get
                Return ResourceManager.GetString("T11738", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11739() As String
            Get
                Return ResourceManager.GetString("T11739", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1174() As String
            Get
                ' The T1174 block has eight five-digit members, T11740 through T11742 and T11744
                ' through T11748. T1175 follows T11748 directly.
                Return ResourceManager.GetString("T1174", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11740() As String
            Get
                Return ResourceManager.GetString("T11740", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11741() As String
            Get
                Return ResourceManager.GetString("T11741", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11742() As String
            Get
                Return ResourceManager.GetString("T11742", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11743, so this member follows T11742 directly.
        ''' </summary>
        Friend Shared ReadOnly Property T11744() As String
            Get
                Return ResourceManager.GetString("T11744", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11745() As String
            Get
                Return ResourceManager.GetString("T11745", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11746() As String
            Get
                ' T11746 shares its first five characters with the four-digit T1174 and with every
                ' T1174x member. A search for "T1174" in this file therefore matches all nine of
                ' those properties and their nine literals, and a replace on that text would
                ' rewrite them together.
                Return ResourceManager.GetString("T11746", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11747() As String
            Get
                Return ResourceManager.GetString("T11747", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11748() As String
            Get
                Return ResourceManager.GetString("T11748", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11749, so T1175 comes right after T11748.
        ''' </summary>
        Friend Shared ReadOnly Property T1175() As String
            Get
                ' T1175 is read like every other member, with one lookup of its own name in the
                ' shared culture. It is the four-digit head of the block that starts at T11751.
                Return ResourceManager.GetString("T1175", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11750 either, so the T1175 block starts at T11751. This is the only
        ''' block here missing both the last key before it and its own first key.
        ''' </summary>
        Friend Shared ReadOnly Property T11751() As String
            Get
                Return ResourceManager.GetString("T11751", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11752() As String
            Get
                Return ResourceManager.GetString("T11752", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11753() As String
            Get
                Return ResourceManager.GetString("T11753", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11754() As String
            Get
                Return ResourceManager.GetString("T11754", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11755() As String
            Get
                Return ResourceManager.GetString("T11755", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11756() As String
            Get
                Return ResourceManager.GetString("T11756", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11757() As String
            Get
                ' The key T11757 appears in this class only as the property name and as the
                ' literal on this line. A whole-word search for it finds exactly this member's
                ' declaration and its lookup.
                Return ResourceManager.GetString("T11757", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11758() As String
            Get
                Return ResourceManager.GetString("T11758", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11759() As String
            Get
                Return ResourceManager.GetString("T11759", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1176() As String
            Get
                ' T1176 heads a complete block, T11760 through T11769.
                Return ResourceManager.GetString("T1176", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11760() As String
            Get
                Return ResourceManager.GetString("T11760", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11761() As String
            Get
                Return ResourceManager.GetString("T11761", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11762() As String
            Get
                Return ResourceManager.GetString("T11762", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11763() As String
            Get
                Return ResourceManager.GetString("T11763", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11764() As String
            Get
                Return ResourceManager.GetString("T11764", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11765() As String
            Get
                Return ResourceManager.GetString("T11765", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11766() As String
            Get
                Return ResourceManager.GetString("T11766", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11767() As String
            Get
                Return ResourceManager.GetString("T11767", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11768() As String
            Get
                Return ResourceManager.GetString("T11768", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11769() As String
            Get
                Return ResourceManager.GetString("T11769", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1177() As String
            Get
                ' T1177 heads a complete block, T11770 through T11779.
                Return ResourceManager.GetString("T1177", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11770() As String
            Get
                Return ResourceManager.GetString("T11770", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11771() As String
            Get
                Return ResourceManager.GetString("T11771", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11772() As String
            Get
                Return ResourceManager.GetString("T11772", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11773() As String
            Get
                Return ResourceManager.GetString("T11773", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11774() As String
            Get
                Return ResourceManager.GetString("T11774", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11775() As String
            Get
                Return ResourceManager.GetString("T11775", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11776() As String
            Get
                Return ResourceManager.GetString("T11776", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11777() As String
            Get
                Return ResourceManager.GetString("T11777", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11778() As String
            Get
                Return ResourceManager.GetString("T11778", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11779() As String
            Get
                Return ResourceManager.GetString("T11779", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1178() As String
            Get
                ' T1178 heads a complete block, T11780 through T11789.
                Return ResourceManager.GetString("T1178", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11780() As String
            Get
                Return ResourceManager.GetString("T11780", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11781() As String
            Get
                Return ResourceManager.GetString("T11781", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11782() As String
            Get
                Return ResourceManager.GetString("T11782", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11783() As String
            Get
                Return ResourceManager.GetString("T11783", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11784() As String
            Get
                Return ResourceManager.GetString("T11784", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11785() As String
            Get
                Return ResourceManager.GetString("T11785", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11786() As String
            Get
                Return ResourceManager.GetString("T11786", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11787() As String
            Get
                ' Comparing "T11789" with "T1179" stops at the fifth character, '8' against '9'.
                ' So T1179 comes after the whole T1178 block rather than next to T1178.
                Return ResourceManager.GetString("T11787", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11788() As String
            Get
                Return ResourceManager.GetString("T11788", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11789() As String
            Get
                Return ResourceManager.GetString("T11789", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1179() As String
            Get
                ' T1179 heads a complete block, T11790 through T11799, after which the three-digit
                ' T118 appears.
                Return ResourceManager.GetString("T1179", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11790() As String
            Get
                Return ResourceManager.GetString("T11790", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11791() As String
            Get
                Return ResourceManager.GetString("T11791", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11792() As String
            Get
                Return ResourceManager.GetString("T11792", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11793() As String
            Get
                Return ResourceManager.GetString("T11793", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11794() As String
            Get
                Return ResourceManager.GetString("T11794", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11795() As String
            Get
                Return ResourceManager.GetString("T11795", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11796() As String
            Get
                Return ResourceManager.GetString("T11796", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11797() As String
            Get
                Return ResourceManager.GetString("T11797", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11798() As String
            Get
                Return ResourceManager.GetString("T11798", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11799() As String
            Get
                Return ResourceManager.GetString("T11799", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' T118 plays the same role as T116 and T117. It comes after T11799 and before T1180, and
        ''' it is a separate entry from T1180 and from every T1180x key.
        ''' </summary>
        Friend Shared ReadOnly Property T118() As String
            Get
                Return ResourceManager.GetString("T118", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1180() As String
            Get
                ' T1180 is followed by six five-digit members: T11800, T11801, T11803, T11804,
                ' T11806 and T11809. That is the fewest of any block here that has five-digit
                ' members.
                Return ResourceManager.GetString("T1180", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11800() As String
            Get
                Return ResourceManager.GetString("T11800", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11801() As String
            Get
                Return ResourceManager.GetString("T11801", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11802, so this member follows T11801.
        ''' </summary>
        Friend Shared ReadOnly Property T11803() As String
            Get
                Return ResourceManager.GetString("T11803", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11804() As String
            Get
                Return ResourceManager.GetString("T11804", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11805, so this member follows T11804.
        ''' </summary>
        Friend Shared ReadOnly Property T11806() As String
            Get
                Return ResourceManager.GetString("T11806", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11807 or T11808, so this member follows T11806 and is the last
        ''' five-digit key before T1181.
        ''' </summary>
        Friend Shared ReadOnly Property T11809() As String
            Get
                Return ResourceManager.GetString("T11809", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1181() As String
            Get
                ' The T1181 block has eight five-digit members: T11810, T11812 through T11817, and
                ' T11819.
                Return ResourceManager.GetString("T1181", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11810() As String
            Get
                Return ResourceManager.GetString("T11810", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11811, so the T1181 block goes from T11810 straight to this member.
        ''' </summary>
        Friend Shared ReadOnly Property T11812() As String
            Get
                Return ResourceManager.GetString("T11812", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11813() As String
            Get
                Return ResourceManager.GetString("T11813", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11814() As String
            Get
                Return ResourceManager.GetString("T11814", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11815() As String
            Get
                Return ResourceManager.GetString("T11815", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11816() As String
            Get
                Return ResourceManager.GetString("T11816", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11817() As String
            Get
                Return ResourceManager.GetString("T11817", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' No property reads T11818, so this member follows T11817.
        ''' </summary>
        Friend Shared ReadOnly Property T11819() As String
            Get
                Return ResourceManager.GetString("T11819", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1182() As String
            Get
                ' T1182 heads a complete block, T11820 through T11829.
                Return ResourceManager.GetString("T1182", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11820() As String
            Get
                Return ResourceManager.GetString("T11820", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11821() As String
            Get
                Return ResourceManager.GetString("T11821", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11822() As String
            Get
                Return ResourceManager.GetString("T11822", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11823() As String
            Get
                Return ResourceManager.GetString("T11823", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11824() As String
            Get
                Return ResourceManager.GetString("T11824", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11825() As String
            Get
                Return ResourceManager.GetString("T11825", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11826() As String
            Get
                Return ResourceManager.GetString("T11826", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11827() As String
            Get
                Return ResourceManager.GetString("T11827", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11828() As String
            Get
                Return ResourceManager.GetString("T11828", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11829() As String
            Get
                Return ResourceManager.GetString("T11829", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T1183() As String
            Get
                ' T1183 heads the last complete block, T11830 through T11839. Only T1184 follows
                ' it.
                Return ResourceManager.GetString("T1183", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11830() As String
            Get
                Return ResourceManager.GetString("T11830", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11831() As String
            Get
                Return ResourceManager.GetString("T11831", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11832() As String
            Get
                Return ResourceManager.GetString("T11832", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11833() As String
            Get
                Return ResourceManager.GetString("T11833", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11834() As String
            Get
                Return ResourceManager.GetString("T11834", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11835() As String
            Get
                Return ResourceManager.GetString("T11835", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11836() As String
            Get
                Return ResourceManager.GetString("T11836", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11837() As String
            Get
                Return ResourceManager.GetString("T11837", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11838() As String
            Get
                Return ResourceManager.GetString("T11838", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property T11839() As String
            Get
                Return ResourceManager.GetString("T11839", resourceCulture)
            End Get
        End Property
        
        ''' <summary>
        ''' The class ends at T1184, with none of the T1184x keys. Any T11840 and above would follow
        ''' this member under the ordering rule.
        ''' </summary>
        Friend Shared ReadOnly Property T1184() As String
            Get
                ' T1184 works exactly like the members above it: one GetString call with its own
                ' name and the shared culture field. Whatever culture, fallback and exception
                ' rules hold for the others hold here too.
                Return ResourceManager.GetString("T1184", resourceCulture)
            End Get
        End Property
        
    End Class
End Namespace
