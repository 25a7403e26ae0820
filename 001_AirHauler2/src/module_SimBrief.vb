''' <summary>
''' Keeps an in-memory table that pairs descriptive aircraft names with short type codes, and
''' answers name-to-code lookups from it. populate_SB_list fills the shared module-level list and
''' replaces anything already in it. check_brief_type then scans that list for an exact name match.
''' The list is the only state the two methods share, and lookups only read it, never add to or
''' change it. An absent name yields an empty string rather than an error, so callers must check for
''' "" themselves.
''' </summary>
Module Module_SimBrief
    ''' <summary>
    ''' Value-type record for one table row; because it is a Structure, each Add into the list
    ''' stores a separate copy of its two fields rather than a shared reference.
    ''' </summary>
    Structure SimBreifType
        ''' <summary>
        ''' Lookup key matched by check_brief_type; it is a free-form display name with spaces,
        ''' dots, hyphens and mixed capitals, so callers must pass it exactly as written in the
        ''' table.
        ''' </summary>
        Dim Aircraft As String
        ''' <summary>
        ''' Code handed back on a match; every row in the table sets it to a non-empty string, so a
        ''' returned "" always means no row matched.
        ''' </summary>
        Dim TypeString As String
    End Structure
    ''' <summary>
    ''' It stays empty until populate_SB_list runs, so lookups made before that always return "".
    ''' </summary>
    Public mySimBriefList As New List(Of SimBreifType)
    ''' <summary>
    ''' typeCheck has no declared type, so it arrives as Object and is compared against each
    ''' Aircraft name with the = operator. For example, "A320-200" returns "A320", and "Cessna 172R"
    ''' returns "C172". "A320" returns "", because the codes are values, not keys.
    ''' </summary>
    Public Function check_brief_type(typeCheck) As String
        ' Linear scan in insertion order, so the cost of a lookup grows with the size of the
        ' table. If a name ever appeared twice, the earlier row would always win.
        For Each item In mySimBriefList
            ' Whole-string equality, with no prefix or substring matching. "B747-8" matches its
            ' own row and never the "B747-8F" row, and a name with a stray trailing space finds
            ' nothing.
            If item.Aircraft = typeCheck Then
                ' Returns at the first match, so rows after it are never examined.
                Return item.TypeString
            End If
        Next
        ' A single "" covers every miss, so a caller cannot tell an unknown name from a table that
        ' was never filled.
        Return ""
    End Function
    ''' <summary>
    ''' No declared return type, so the result is Object. Rows are added one at a time in the order
    ''' shown, which is also the order check_brief_type searches them.
    ''' </summary>
    Public Function populate_SB_list()
        ' Clearing first makes repeated calls rebuild the same table instead of appending a second
        ' copy of every row. Without it, each call would double the list and the time every lookup
        ' takes.
        mySimBriefList.Clear()
        ' One scratch variable is reused for every row. This works only because SimBreifType is a
        ' value type, so each Add stores a snapshot of the current field values.
        Dim Item As SimBreifType
        Item.Aircraft = "B737-800"
        Item.TypeString = "B738"
        ' The copy stored here keeps "B737-800" and "B738" even after the next assignments
        ' overwrite both fields of Item. Each row needs its own set, set, Add triple; dropping the
        ' Add would silently lose that aircraft, because the next pair overwrites it.
        mySimBriefList.Add(Item)
        Item.Aircraft = "Learjet 35A"
        Item.TypeString = "LJ35"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Learjet 45"
        Item.TypeString = "LJ45"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A320-200"
        Item.TypeString = "A320"
        mySimBriefList.Add(Item)
        ' Variant suffixes such as -200 and -251N are part of the key, so "A320-200" and
        ' "A320-251N" resolve to different codes.
        Item.Aircraft = "A320-251N"
        Item.TypeString = "A20N"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B787-9"
        Item.TypeString = "B789"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-700"
        Item.TypeString = "B737"
        mySimBriefList.Add(Item)
        ' Rows are not grouped by maker or family, so the position of a row matters only for
        ' search time, not for which code is returned, as long as every name is distinct.
        Item.Aircraft = "A330-900"
        Item.TypeString = "A339"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-900"
        Item.TypeString = "B739"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A321-251N"
        Item.TypeString = "A21N"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A321-200"
        Item.TypeString = "A321"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A319-100"
        Item.TypeString = "A319"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-72-600"
        Item.TypeString = "AT76"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B747-8"
        Item.TypeString = "B748"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B777-300ER"
        Item.TypeString = "B77W"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B787-10"
        Item.TypeString = "B78X"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-600"
        Item.TypeString = "B736"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A350-900"
        Item.TypeString = "A359"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A330-300"
        Item.TypeString = "A333"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A300F4-600R"
        Item.TypeString = "A30F"
        mySimBriefList.Add(Item)
        ' Some keys are a single word with no maker prefix; only the exact text "Longitude"
        ' matches, and any longer name containing it returns "".
        Item.Aircraft = "Longitude"
        Item.TypeString = "C700"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A380-800"
        Item.TypeString = "A388"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B787-8"
        Item.TypeString = "B788"
        mySimBriefList.Add(Item)
        Item.Aircraft = "TBM 900"
        Item.TypeString = "TBM9"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Citation CJ4"
        Item.TypeString = "C25C"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A300B4-600"
        Item.TypeString = "A306"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cessna 172R"
        Item.TypeString = "C172"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A310-304"
        Item.TypeString = "A310"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A340-600"
        Item.TypeString = "A346"
        mySimBriefList.Add(Item)
        ' Embedded spaces are significant: "B737 MAX 8" must be passed with both spaces, and
        ' "B737MAX8" returns "".
        Item.Aircraft = "B737 MAX 8"
        Item.TypeString = "B38M"
        mySimBriefList.Add(Item)
        Item.Aircraft = "CRJ-700"
        Item.TypeString = "CRJ7"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Vision JET"
        Item.TypeString = "SF50"
        mySimBriefList.Add(Item)
        Item.Aircraft = "CRJ-900"
        Item.TypeString = "CRJ9"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-175"
        Item.TypeString = "E175"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-190"
        Item.TypeString = "E190"
        mySimBriefList.Add(Item)
        ' Capitalisation in keys is irregular, as in "King AIR 350", so callers should pass the
        ' text exactly as it is stored here.
        Item.Aircraft = "King AIR 350"
        Item.TypeString = "B350"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-42-600"
        Item.TypeString = "AT46"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Challenger 650"
        Item.TypeString = "CL60"
        mySimBriefList.Add(Item)
        ' "B747-8F" and "B747-8" are separate rows with different codes; exact matching keeps the
        ' longer name from falling back to the shorter name's code.
        Item.Aircraft = "B747-8F"
        Item.TypeString = "B48F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B777-200ER"
        Item.TypeString = "B772"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cessna 208B"
        Item.TypeString = "C208"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DHC8-402"
        Item.TypeString = "DH8D"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Hondajet"
        Item.TypeString = "HDJT"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Pilatus PC12"
        Item.TypeString = "PC12"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B747-400"
        Item.TypeString = "B744"
        mySimBriefList.Add(Item)
        ' The BBJ rows ("B737 BBJ", "B737 BBJ2", "B737 BBJ3") differ only by a trailing digit;
        ' because matching is whole-string, each resolves to its own code.
        Item.Aircraft = "B737 BBJ"
        Item.TypeString = "BBJ1"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DC-9-82"
        Item.TypeString = "MD82"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B757-200"
        Item.TypeString = "B752"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B767-300ER"
        Item.TypeString = "B763"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737 BBJ2"
        Item.TypeString = "BBJ2"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-195"
        Item.TypeString = "E195"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B777-F"
        Item.TypeString = "B77F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Diamond DA62"
        Item.TypeString = "DA62"
        mySimBriefList.Add(Item)
        ' "TBM 850" and "TBM 900" sit far apart in the list, but each still returns its own code,
        ' since the search compares whole names rather than stopping at a shared prefix.
        Item.Aircraft = "TBM 850"
        Item.TypeString = "TBM8"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cessna 414AW"
        Item.TypeString = "C414"
        mySimBriefList.Add(Item)
        Item.Aircraft = "MD-11F"
        Item.TypeString = "MD1F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Piper M500"
        Item.TypeString = "P46T"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Piper Comanche"
        Item.TypeString = "PA24"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Baron 58"
        Item.TypeString = "BE58"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A330-200"
        Item.TypeString = "A332"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B777-200LR"
        Item.TypeString = "B77L"
        mySimBriefList.Add(Item)
        Item.Aircraft = "BAE 146-300"
        Item.TypeString = "B463"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B747-200B"
        Item.TypeString = "B742"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A318-100"
        Item.TypeString = "A318"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Citation X"
        Item.TypeString = "C750"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Douglas DC-6"
        Item.TypeString = "DC6"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Phenom 300"
        Item.TypeString = "E55P"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B747-400F"
        Item.TypeString = "B74F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B767-300F"
        Item.TypeString = "B76F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "CRJ-550"
        Item.TypeString = "CRJ5"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Diamond DA42"
        Item.TypeString = "DA42"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Fokker 70"
        Item.TypeString = "F70"
        mySimBriefList.Add(Item)
        Item.Aircraft = "MD-88"
        Item.TypeString = "MD88"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-300"
        Item.TypeString = "B733"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Bonanza A36"
        Item.TypeString = "BE36"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Phenom 100"
        Item.TypeString = "E50P"
        mySimBriefList.Add(Item)
        ' Punctuation is part of the key, so "GLF.IV-SP" must keep its dot and hyphen to match.
        Item.Aircraft = "GLF.IV-SP"
        Item.TypeString = "GLF4"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DC-9-83"
        Item.TypeString = "MD83"
        mySimBriefList.Add(Item)
        Item.Aircraft = "BAE 146-200"
        Item.TypeString = "B462"
        mySimBriefList.Add(Item)
        Item.Aircraft = "King AIR 200"
        Item.TypeString = "BE20"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-170"
        Item.TypeString = "E170"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B767-400ER"
        Item.TypeString = "B764"
        mySimBriefList.Add(Item)
        Item.Aircraft = "CRJ-1000"
        Item.TypeString = "CRJX"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Douglas DC-3"
        Item.TypeString = "DC3"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cirrus SR22"
        Item.TypeString = "SR22"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A220-300"
        Item.TypeString = "BCS3"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Twin Otter"
        Item.TypeString = "DHC6"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Kodiak 100"
        Item.TypeString = "KODI"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Antonov AN-225"
        Item.TypeString = "A225"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A340-300"
        Item.TypeString = "A343"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A350-1000"
        Item.TypeString = "A35K"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-200"
        Item.TypeString = "B732"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B757-300"
        Item.TypeString = "B753"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cessna 310R"
        Item.TypeString = "C310"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Challenger 300"
        Item.TypeString = "CL30"
        mySimBriefList.Add(Item)
        Item.Aircraft = "MD-11"
        Item.TypeString = "MD11"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-72-500"
        Item.TypeString = "AT75"
        mySimBriefList.Add(Item)
        Item.Aircraft = "BAE 146-100"
        Item.TypeString = "B461"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B727-200"
        Item.TypeString = "B722"
        mySimBriefList.Add(Item)
        ' Keys may combine a designation with a descriptive word, as in "C-17A Globemaster"; the
        ' short form "C-17A" alone finds nothing.
        Item.Aircraft = "C-17A Globemaster"
        Item.TypeString = "C17"
        mySimBriefList.Add(Item)
        Item.Aircraft = "C510 Mustang"
        Item.TypeString = "C510"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cirrus SR22T"
        Item.TypeString = "SR2T"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A330-800"
        Item.TypeString = "A338"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B717-200"
        Item.TypeString = "B712"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B757-200PF"
        Item.TypeString = "B75F"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B767-200ER"
        Item.TypeString = "B762"
        mySimBriefList.Add(Item)
        Item.Aircraft = "CRJ-200"
        Item.TypeString = "CRJ2"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-145LR"
        Item.TypeString = "E145"
        mySimBriefList.Add(Item)
        Item.Aircraft = "TU-154B2"
        Item.TypeString = "T154"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-42-500"
        Item.TypeString = "AT45"
        mySimBriefList.Add(Item)
        ' Not every key has a separator; "B1900D" is a single token and must be matched as such.
        Item.Aircraft = "B1900D"
        Item.TypeString = "B190"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-400"
        Item.TypeString = "B734"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Citation II"
        Item.TypeString = "C550"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DHC8-311"
        Item.TypeString = "DH8C"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Learjet 25"
        Item.TypeString = "LJ25"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Saab 340B"
        Item.TypeString = "SF34"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A300B4-200"
        Item.TypeString = "A30B"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A340-500"
        Item.TypeString = "A345"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A300F4-608ST"
        Item.TypeString = "A3ST"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-72-201"
        Item.TypeString = "AT72"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737 BBJ3"
        Item.TypeString = "BBJ3"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Citation CJ2"
        Item.TypeString = "C25A"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Cessna 337H"
        Item.TypeString = "C337"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-135LR"
        Item.TypeString = "E135"
        mySimBriefList.Add(Item)
        Item.Aircraft = "EMB-135BJ"
        Item.TypeString = "E13L"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Falcon 50EX"
        Item.TypeString = "FA50"
        mySimBriefList.Add(Item)
        Item.Aircraft = "MU-2B-60"
        Item.TypeString = "MU2"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Tecnam P2006T"
        Item.TypeString = "P06T"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Tecnam P2012"
        Item.TypeString = "P212"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A340-200"
        Item.TypeString = "A342"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-42-300"
        Item.TypeString = "AT43"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B707-320B"
        Item.TypeString = "B703"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B727-100"
        Item.TypeString = "B721"
        mySimBriefList.Add(Item)
        Item.Aircraft = "B737-500"
        Item.TypeString = "B735"
        mySimBriefList.Add(Item)
        Item.Aircraft = "C404 Titan"
        Item.TypeString = "C404"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Citation 560XL"
        Item.TypeString = "C56X"
        mySimBriefList.Add(Item)
        ' Some codes are all letters, such as "CONI" for "L-049". The lookup does not check the
        ' code's format, so whatever string is stored here is returned as it is.
        Item.Aircraft = "L-049"
        Item.TypeString = "CONI"
        mySimBriefList.Add(Item)
        Item.Aircraft = "L-1049G"
        Item.TypeString = "CONS"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DC-10-30"
        Item.TypeString = "DC10"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DHC8-102"
        Item.TypeString = "DH8A"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Beaver"
        Item.TypeString = "DHC2"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Eclipse 550"
        Item.TypeString = "EA50"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Fokker 100"
        Item.TypeString = "F100"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Fokker F50"
        Item.TypeString = "F50"
        mySimBriefList.Add(Item)
        Item.Aircraft = "BAE JS-41"
        Item.TypeString = "JS41"
        mySimBriefList.Add(Item)
        Item.Aircraft = "L1011-500"
        Item.TypeString = "L101"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Avro RJ100"
        Item.TypeString = "RJ1H"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Avro RJ70"
        Item.TypeString = "RJ70"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Avro RJ85"
        Item.TypeString = "RJ85"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Short 330"
        Item.TypeString = "SH33"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Short 360"
        Item.TypeString = "SH36"
        mySimBriefList.Add(Item)
        ' Codes are not fixed-length: "SW4" here and "DC3" and "MU2" elsewhere are three
        ' characters long. Callers that slice or pad the result must not assume four.
        Item.Aircraft = "Metroliner"
        Item.TypeString = "SW4"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ATR-72-211"
        Item.TypeString = "AT73"
        mySimBriefList.Add(Item)
        Item.Aircraft = "A220-100"
        Item.TypeString = "BCS1"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DC-8-55"
        Item.TypeString = "DC85"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DC-8-63"
        Item.TypeString = "DC86"
        mySimBriefList.Add(Item)
        Item.Aircraft = "DHC8-200"
        Item.TypeString = "DH8B"
        mySimBriefList.Add(Item)
        Item.Aircraft = "ERJ-140LR"
        Item.TypeString = "E140"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Hawker 800A"
        Item.TypeString = "H25B"
        mySimBriefList.Add(Item)
        Item.Aircraft = "Piper M600"
        Item.TypeString = "M600"
        mySimBriefList.Add(Item)
        Item.Aircraft = "MD-90-30"
        Item.TypeString = "MD90"
        mySimBriefList.Add(Item)
        ' Last row of the table. A new aircraft is added by appending another set, set, Add triple
        ' after it, with a key distinct from every existing name so the first-match search stays
        ' unambiguous.
        Item.Aircraft = "TU-134A-3"
        Item.TypeString = "T134"
        mySimBriefList.Add(Item)
        ' Returns True with no condition, so a caller testing the result learns nothing about
        ' whether the table was built. An exception from Add would propagate instead of producing
        ' a False.
        Return True
    End Function

End Module
