Imports Point.PointModule
Imports Point.rwmod

''' <summary>
''' The record files every job reads and writes, through the program's own routines.
''' </summary>
Public Class RecordTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test, so every test gets its own empty temp folder as
    ''' NetPath. The path ends in a separator, like the ".\" Till.Run uses.
    ''' </summary>
    Public Sub New()
        NetPath = Path.Combine(Path.GetTempPath(), "rec" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(NetPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deletes the folder and every record file the test wrote.
        Directory.Delete(NetPath, True)
    End Sub

    <Fact>
    Public Sub EachRecordTypeComesBackFieldForField()
        Dim n As Integer
        ' Each record type is filled and saved in turn. Every later load in this test repeats the
        ' same file name and arguments as its save.
        partrec0 = blankrec(partrec0) : partrec0.partnum0 = "P-1" : partrec0.Stock0 = "12"
        saveone("a.Pbf", 0, 3, 1, 416)
        User0(2).userNum0 = "02" : User0(2).username0 = "Alice"
        saveone("u.fil", 0, 2, 4, Userln)
        AllSetup0.custCardPre0 = "CC"
        saveone("s.fil", 0, 1, 6, 1024)
        custrec0 = blankrec(custrec0) : custrec0.name0 = "Smith" : custrec0.term0 = "30"
        saveone("c.bw1", 0, 2, 10, custln)
        memo0.TextMemo0 = "*memo" : saveone("m.bw1", 0, 2, 11, 256)
        notes0.TextNotes0 = "notes" : saveone("n.bw1", 0, 2, 12, 2000)
        posCompSetup0 = blankrec(posCompSetup0) : posCompSetup0.ivprefix0 = "B"
        saveone("p.fil", 0, 1, 17, posCompSetupln)
        hotkey0(7).caption0 = "Key 7" : saveone("h.fil", 0, 7, 25, hotln)
        pinSetup0.pinChange0 = "4321" : saveone("pin.fil", 0, 1, 26, pinsetupln)
        cleanpostop() : PosTop0.Name0 = "Brown" : saveone("t.pos", 1, 1, 28, postopln)
        posBot0 = blankrec(posBot0) : posBot0.posItem0(79).partnum0 = "LAST"
        saveone("b.pos", 1, 1, 27, posbotln)

        ' Blanking every global between the writes and the reads makes the asserted values come
        ' from the files, not from what was left in memory.
        partrec0 = blankrec(partrec0) : User0(2) = blankrec(User0(2)) : AllSetup0 = blankrec(AllSetup0)
        custrec0 = blankrec(custrec0) : memo0 = blankrec(memo0) : notes0 = blankrec(notes0)
        posCompSetup0 = blankrec(posCompSetup0) : hotkey0(7) = blankrec(hotkey0(7)) : pinSetup0 = blankrec(pinSetup0)
        cleanpostop() : posBot0 = blankrec(posBot0)

        loadone("a.Pbf", n, 3, 1, 416)
        ' Writing only record 3 still leaves n at 3, the number of records the file holds.
        Assert.Equal(3, n)
        Assert.Equal("P-1", Trim(partrec0.partnum0))
        Assert.Equal(12, Val(partrec0.Stock0))
        ' The same part record loaded with 23 in place of 1 arrives in linkpartrec0.
        loadone("a.Pbf", 0, 3, 23, 416)
        Assert.Equal("P-1", Trim(linkpartrec0.partnum0))
        loadone("u.fil", 0, 2, 4, Userln) : Assert.Equal("Alice", Trim(User0(2).username0))
        loadone("s.fil", 0, 1, 6, 1024) : Assert.Equal("CC", Trim(AllSetup0.custCardPre0))
        loadone("c.bw1", n, 2, 10, custln) : Assert.Equal("Smith", Trim(custrec0.name0)) : Assert.Equal(2, n)
        Assert.Equal(30, Val(custrec0.term0))
        loadone("m.bw1", 0, 2, 11, 256) : Assert.Equal("*memo", Trim(memo0.TextMemo0))
        loadone("n.bw1", 0, 2, 12, 2000) : Assert.Equal("notes", Trim(notes0.TextNotes0))
        loadone("p.fil", 0, 1, 17, posCompSetupln) : Assert.Equal("B", posCompSetup0.ivprefix0)
        loadone("h.fil", 0, 7, 25, hotln) : Assert.Equal("Key 7", Trim(hotkey0(7).caption0))
        loadone("pin.fil", 0, 1, 26, pinsetupln) : Assert.Equal("4321", Trim(pinSetup0.pinChange0))
        loadone("t.pos", 1, 1, 28, postopln) : Assert.Equal("Brown", Trim(PosTop0.Name0))
        ' Item 79 of the bottom record checks that the far end of the item array survives the
        ' round trip.
        loadone("b.pos", 1, 1, 27, posbotln) : Assert.Equal("LAST", Trim(posBot0.posItem0(79).partnum0))
    End Sub

    <Fact>
    Public Sub ARecordPastTheEndOrAnEmptyFieldComesBackBlank()
        Dim n As Integer
        custrec0 = blankrec(custrec0) : custrec0.name0 = "Only" : custrec0.ph0 = ""
        saveone("c.bw1", 0, 1, 10, custln)
        loadone("c.bw1", n, 1, 10, custln)
        Assert.Equal("", Trim(custrec0.ph0))
        ' Record 5 of a one-record file is past the end. n still reports 1 record, and the fields
        ' come back blank.
        loadone("c.bw1", n, 5, 10, custln)
        Assert.Equal(1, n)
        Assert.Equal("", Trim(custrec0.name0))
        ' With no file, n is 0 and the top record comes back with defaults: invoice "0", "Cash
        ' Sale" and account 1.
        loadone("missing.pos", n, 1, 28, postopln)
        Assert.Equal(0, n)
        Assert.Equal("0", PosTop0.loadedInv0)
        Assert.Contains("Cash Sale", PosTop0.Name0)
        Assert.Equal(1, Val(PosTop0.actnum0))
    End Sub

    <Fact>
    Public Sub ANewCustomerIsNumberedAfterTheLastAndTheFileStopsAt20000()
        Dim ok, recNum As Integer
        custrec0 = blankrec(custrec0)
        ' A blank customer saved at record 3 makes the file hold three records, so the next new
        ' customer becomes number 4, written as "00004".
        saveone("c.bw1", 0, 3, 10, custln)
        Savenewcust("c.bw1", ok, recNum, custln)
        Assert.Equal(4, recNum)
        Assert.NotEqual(0, ok)
        Assert.Equal("00004", custrec0.custnum0)
        Loadcust("c.bw1", custendi, custln)
        Assert.Equal(4, custendi)
        ' The customer array must have room beyond the last loaded customer.
        Assert.True(UBound(custaray0) > custendi)
        saveone("c.bw1", 0, 20000, 10, custln)
        ' ok is reset so the assertion reflects this call. A file holding 20000 records refuses
        ' another new customer by leaving ok at 0.
        ok = 0
        Savenewcust("c.bw1", ok, recNum, custln)
        Assert.Equal(0, ok)
    End Sub

    <Fact>
    Public Sub NamesAreBookCasedAndKeysGoInAtTheCaret()
        Assert.Equal("Main Stock File", BCaseF("main stock file"))
        Assert.Equal("Garden", BCaseF("garden"))
        ' The key goes in at the given caret position: 2 gives "AB1C", 0 puts it at the front, and
        ' 3 (the length) appends it.
        Assert.Equal("AB1C", edittext("ABC", "1", 2, 3))
        Assert.Equal("XABC", edittext("ABC", "X", 0, 3))
        Assert.Equal("ABC ", edittext("ABC", " ", 3, 3))
    End Sub

End Class
