Option Strict Off
Option Explicit On
Partial Module Birthdays
    
    ''' <summary>
    ''' Appends the built-in people and organizations to BIRD, one slot per entry, in the order
    ''' written here. Counting starts from whatever BIR_DIAG.UBound already holds, so any entries
    ''' loaded earlier keep their slots and the defaults follow them. No entry is checked against
    ''' what is already loaded, so calling this twice appends a second full copy of the set. Nothing
    ''' in this method grows BIRD, so it must already have a slot at every index reached. There are
    ''' 157 individuals and 21 organizations: from a starting UBound of n, the entries land at n + 1
    ''' through n + 178.
    ''' </summary>
    Private Sub LoadDefaultProfiles()
        'Create some defaults.
        '---------------------------------------------------------------------------------------
        '                                  CELEB BIRTHDAYS
        '---------------------------------------------------------------------------------------
        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' The counter is raised before any field is written, so BIR_DIAG.UBound always names the
        ' entry being filled. Once an entry is done, it names the last filled slot, never the next
        ' free one. Raising it after the writes would put each entry's fields on top of the
        ' previous entry.
        BIRD(BIR_DIAG.UBound).Name_First = "Tom"
        ' Every write in a block indexes BIRD with the same BIR_DIAG.UBound value, and no write
        ' reads another field. The assignments inside one block can therefore be reordered freely.
        ' The one step that must stay in place is the block's opening increment: a write moved
        ' above it, or past the next block's increment, lands in the neighbouring slot. From a
        ' starting UBound of n, this first block fills slot n + 1.
        BIRD(BIR_DIAG.UBound).Name_Last = "Cruise"
        ' Name_IO "I" marks an individual. These entries fill Name_First and Name_Last and leave
        ' Name_Organization and the contact fields untouched in the slot.
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        ' Dates are written as text even where the value is a number. Under Option Strict Off, a
        ' numeric field takes such a literal through implicit conversion at run time, so a value
        ' that is not a number would fail only when this line runs, not at compile time. Month
        ' runs 1 to 12 and is written without a leading zero, as is the day.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        ' If these date fields hold text, comparing them as strings gives the wrong order, because
        ' no value is padded. Character by character, "3" sorts after "29", and month "10" sorts
        ' before "9". Any ordering or range check over months or days has to convert the values to
        ' numbers first, so that 3 < 29 and 9 < 10 come out right.
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        ' DateYear holds the whole year with no sign. An age taken from an entry is therefore the
        ' later year minus this one, less one when the later month and day fall before this
        ' entry's month and day. Traced for this entry, 40 years on: at month 7, day 2 the result
        ' is 40 − 1 = 39, and from day 3 onward it is 40.
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        ' Every entry in this set uses "AD". The era is kept in this field, and DateYear holds
        ' only the plain positive year.
        BIRD(BIR_DIAG.UBound).DateAD = "AD"

        ' Every entry in this set, individual or organization, carries the same DisplayType value.
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Display is typed out by hand, not built from the name fields, so any edit to a name
        ' needs the same edit here. Its form is Name_IO, then " | ", then first name, one space
        ' and last name: first "A" and last "B" give "I | A B".
        BIRD(BIR_DIAG.UBound).Display = "I | Tom Cruise"

        ' Second block, written to slot n + 2. Its month and day, 12 and 18, return in two later
        ' individual entries, and other month-and-day pairs repeat elsewhere in the set too.
        ' Nothing here keeps dates unique, so a lookup of who has a given month and day must be
        ' ready to return several entries rather than one.
        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Steven"
        BIRD(BIR_DIAG.UBound).Name_Last = "Spielberg"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"

        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Steven Spielberg"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lucas"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1944"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Lucas"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "David"
        BIRD(BIR_DIAG.UBound).Name_Last = "Letterman"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        ' Day 12 also appears in several other entries under different months, but month 4 with
        ' day 12 appears only here. A birthday match must compare month and day together; matching
        ' on DateDay alone would pull in every entry that has day 12 in any month.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1947"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | David Letterman"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Brad"
        BIRD(BIR_DIAG.UBound).Name_Last = "Pitt"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1963"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Brad Pitt"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' A title stays in Name_First, and everything after the first word of the full name goes
        ' into Name_Last. This split also holds for compound surnames and for middle names or
        ' initials, which ride in Name_Last with the surname. Joining first, a space and last then
        ' gives back the text used in Display.
        BIRD(BIR_DIAG.UBound).Name_First = "Dr."
        BIRD(BIR_DIAG.UBound).Name_Last = "Phil McGraw"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1950"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Every individual's Display begins with the same four characters "I | ", and every
        ' organization's begins with "O | ". Ordering by Display therefore puts all individuals
        ' ahead of all organizations, because "I" comes before "O". It also orders individuals by
        ' Name_First, not by surname. This entry sorts by its title text, not by either word of
        ' the person's name.
        BIRD(BIR_DIAG.UBound).Display = "I | Dr. Phil McGraw"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jay"
        BIRD(BIR_DIAG.UBound).Name_Last = "Leno"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1950"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jay Leno"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Johnny"
        BIRD(BIR_DIAG.UBound).Name_Last = "Depp"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        ' Month 6, day 9 recurs in a later individual entry. Month 6 has 30 days, so day 9 is
        ' valid in every year, and both entries would match the same day of the year.
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1963"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Johnny Depp"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jerry"
        BIRD(BIR_DIAG.UBound).Name_Last = "Seinfeld"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1954"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jerry Seinfeld"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Simon"
        BIRD(BIR_DIAG.UBound).Name_Last = "Cowell"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "7"
        BIRD(BIR_DIAG.UBound).DateYear = "1959"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Simon Cowell"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Five entries in this set carry this same Name_First, so Name_First alone never picks out
        ' one entry. Telling them apart takes Name_Last as well, or the whole Display string,
        ' which differs between every pair of individual entries as written here.
        BIRD(BIR_DIAG.UBound).Name_First = "Tom"
        BIRD(BIR_DIAG.UBound).Name_Last = "Hanks"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1956"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tom Hanks"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Rush"
        BIRD(BIR_DIAG.UBound).Name_Last = "Limbaugh"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1951"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Rush Limbaugh"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Denzel"
        BIRD(BIR_DIAG.UBound).Name_Last = "Washington"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1954"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Denzel Washington"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Rod"
        BIRD(BIR_DIAG.UBound).Name_Last = "Stewart"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        ' Month 1, day 10 is shared with a later individual entry whose Name_Last has two words.
        ' The two entries are unrelated apart from that pair, so month and day are not a grouping
        ' key.
        BIRD(BIR_DIAG.UBound).DateYear = "1945"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Rod Stewart"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jerry"
        BIRD(BIR_DIAG.UBound).Name_Last = "Bruckheimer"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1945"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jerry Bruckheimer"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Will"
        BIRD(BIR_DIAG.UBound).Name_Last = "Smith"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        ' Month 9, day 25 is shared by three individual entries, this one and two further down,
        ' and their DateYear values differ. Month 9 has 30 days, so any day from 1 to 30 is valid
        ' for it.
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1968"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Will Smith"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ray"
        BIRD(BIR_DIAG.UBound).Name_Last = "Romano"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        ' Month 12, day 21 occurs again a few blocks down, another pair of entries with the same
        ' month and day.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1957"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ray Romano"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Adam"
        BIRD(BIR_DIAG.UBound).Name_Last = "Sandler"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1966"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Adam Sandler"

        ' Name_Last here has a capital letter in the middle of the word. A case-sensitive
        ' comparison with the same surname typed with a lower-case third letter would not match
        ' this entry. Matching names reliably therefore means comparing without regard to case.
        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Leonardo"
        BIRD(BIR_DIAG.UBound).Name_Last = "DiCaprio"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        ' Month 11 and day 11 repeat in a later entry. Because month and day are equal here,
        ' swapping the two fields by mistake would leave this entry unchanged. An entry like this
        ' cannot show whether month and day were read in the right order; a test of that needs a
        ' pair such as 12 and 18, which becomes 18 and 12, an impossible month.
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1974"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Leonardo DiCaprio"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Kiefer"
        BIRD(BIR_DIAG.UBound).Name_Last = "Sutherland"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1966"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Kiefer Sutherland"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jim"
        BIRD(BIR_DIAG.UBound).Name_Last = "Carrey"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jim Carrey"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Inside double quotes an apostrophe is literal text, not the start of a VB comment, so
        ' names like this need no escaping.
        BIRD(BIR_DIAG.UBound).Name_First = "Bill"
        BIRD(BIR_DIAG.UBound).Name_Last = "O'Reilly"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        BIRD(BIR_DIAG.UBound).DateYear = "1949"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Bill O'Reilly"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Dave"
        BIRD(BIR_DIAG.UBound).Name_Last = "Chappelle"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "24"
        BIRD(BIR_DIAG.UBound).DateYear = "1973"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Dave Chappelle"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' This first name appears in seven entries, more than any other in the set. A search on
        ' Name_First alone returns all seven. Name_Last then has to separate them, and for two of
        ' the seven, Name_Last begins with the same word.
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lopez"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1961"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Lopez"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Regis"
        BIRD(BIR_DIAG.UBound).Name_Last = "Philbin"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1931"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Regis Philbin"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ryan"
        BIRD(BIR_DIAG.UBound).Name_Last = "Seacrest"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "24"
        BIRD(BIR_DIAG.UBound).DateYear = "1974"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ryan Seacrest"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Matthew"
        BIRD(BIR_DIAG.UBound).Name_Last = "Broderick"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Matthew Broderick"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Nathan"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lane"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        ' Month 2 with day 3 exists in every year. Within month 2, only day 29 ever needs
        ' leap-year handling; days 1 to 28 are always valid, whatever DateYear holds.
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        BIRD(BIR_DIAG.UBound).DateYear = "1956"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Nathan Lane"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Mel"
        BIRD(BIR_DIAG.UBound).Name_Last = "Brooks"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1926"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Mel Brooks"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        BIRD(BIR_DIAG.UBound).Name_Last = "Clooney"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1961"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Clooney"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Oprah"
        BIRD(BIR_DIAG.UBound).Name_Last = "Winfrey"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1954"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Oprah Winfrey"

        '---------------------------------------------------------------------------------------
        '                                  CELEB BIRTHDAYS: Women
        '---------------------------------------------------------------------------------------
        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' The heading above only groups the source text, and no field records it. These entries
        ' carry the same Name_IO, DisplayType and DateAD values as those before, and the counter
        ' keeps rising without a break. Starting from n, this block fills slot n + 32.
        BIRD(BIR_DIAG.UBound).Name_First = "Jennifer"
        BIRD(BIR_DIAG.UBound).Name_Last = "Aniston"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jennifer Aniston"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jessica"
        BIRD(BIR_DIAG.UBound).Name_Last = "Alba"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        ' Month 4, day 28 repeats an earlier individual entry's pair exactly. Month 4 has 30 days,
        ' so this day sits two below the month's limit. Days 29 and 30 of month 4 also appear
        ' elsewhere in the set, while day 31 would never be valid for it.
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1981"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jessica Alba"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Lindsay"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lohan"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        ' Month 7, day 2 is shared with an individual entry near the end of the set. Here the day
        ' is written as a single digit, like every day below 10 in the set.
        BIRD(BIR_DIAG.UBound).DateDay = "2"
        BIRD(BIR_DIAG.UBound).DateYear = "1986"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Lindsay Lohan"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Eva"
        BIRD(BIR_DIAG.UBound).Name_Last = "Mendes"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "5"
        BIRD(BIR_DIAG.UBound).DateYear = "1974"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Eva Mendes"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Rosie"
        BIRD(BIR_DIAG.UBound).Name_Last = "O'Donnell"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        ' Month 3 and day 21 match an earlier individual entry. As in that earlier apostrophe
        ' case, the apostrophe in this surname is plain string content and is repeated unchanged
        ' in Display.
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Rosie O'Donnell"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jessica"
        BIRD(BIR_DIAG.UBound).Name_Last = "Biel"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        BIRD(BIR_DIAG.UBound).DateYear = "1982"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jessica Biel"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Alicia"
        BIRD(BIR_DIAG.UBound).Name_Last = "Silverstone"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "4"
        BIRD(BIR_DIAG.UBound).DateYear = "1976"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Alicia Silverstone"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Pamela"
        BIRD(BIR_DIAG.UBound).Name_Last = "Anderson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1967"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Pamela Anderson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Lucy"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lui"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "2"
        BIRD(BIR_DIAG.UBound).DateYear = "1968"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Lucy Lui"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Cameron"
        BIRD(BIR_DIAG.UBound).Name_Last = "Diaz"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        ' Day 30 of month 8 is valid because month 8 has 31 days. The same day number in month 2
        ' would never name a real day, since month 2 reaches at most 29.
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1972"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Cameron Diaz"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Elizabeth"
        BIRD(BIR_DIAG.UBound).Name_Last = "Hurley"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        BIRD(BIR_DIAG.UBound).DateYear = "1965"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Elizabeth Hurley"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Halle"
        BIRD(BIR_DIAG.UBound).Name_Last = "Berry"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1966"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Halle Berry"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Goldie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Hawn"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1945"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Goldie Hawn"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Katie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Holmes"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        ' This is the third individual entry with month 12 and day 18, after the blocks at slots n
        ' + 2 and n + 5.
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1978"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Katie Holmes"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Catherine"
        ' The two-word surname is stored with a space and no hyphen, and Display uses the same
        ' spelling. A text search for the hyphenated form would miss this entry. A search that
        ' should accept either form has to treat a space and a hyphen as equal.
        BIRD(BIR_DIAG.UBound).Name_Last = "Zeta Jones"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Catherine Zeta Jones"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Angelina"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jolie"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        ' Month 6, day 1 is shared with an individual entry much further down. Day 1 is the lowest
        ' valid day in every month, and here it is written as "1", not "01".
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Angelina Jolie"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Demi"
        BIRD(BIR_DIAG.UBound).Name_Last = "Moore"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        ' Month 11 with day 11 again, the second entry holding that pair.
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Demi Moore"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Natalie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Portman"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1981"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Natalie Portman"


        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jamie"
        ' Name_Last here begins with a middle name. Taking the first word of Name_Last as the
        ' surname would give the middle name for this entry. Taking the last word instead works
        ' here, but not for the entries whose Name_Last is empty, which have no word to take.
        BIRD(BIR_DIAG.UBound).Name_Last = "Lee Curtis"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "22"
        BIRD(BIR_DIAG.UBound).DateYear = "1958"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jamie Lee Curtis"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ashley"
        BIRD(BIR_DIAG.UBound).Name_Last = "Judd"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        ' Month 4, day 19 is shared with a later individual entry; the two are 19 years apart in
        ' DateYear.
        BIRD(BIR_DIAG.UBound).DateDay = "19"
        BIRD(BIR_DIAG.UBound).DateYear = "1968"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ashley Judd"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Raquel"
        BIRD(BIR_DIAG.UBound).Name_Last = "Welch"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "5"
        BIRD(BIR_DIAG.UBound).DateYear = "1940"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Raquel Welch"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tyra"
        BIRD(BIR_DIAG.UBound).Name_Last = "Banks"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "4"
        BIRD(BIR_DIAG.UBound).DateYear = "1973"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tyra Banks"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Uma"
        BIRD(BIR_DIAG.UBound).Name_Last = "Thurman"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        ' Month 4, day 29 was already used by an earlier individual entry. Unlike day 29 of month
        ' 2, day 29 of month 4 exists in every year, because month 4 always has 30 days.
        BIRD(BIR_DIAG.UBound).DateYear = "1970"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Uma Thurman"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Vanessa"
        ' Last names repeat across entries, and so do first names. Nothing in this method requires
        ' a name, or a first-and-last pair, to be unique.
        BIRD(BIR_DIAG.UBound).Name_Last = "Williams"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1963"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Vanessa Williams"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Monica"
        BIRD(BIR_DIAG.UBound).Name_Last = "Bellucci"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        ' Day 30 is the last day of month 9, which has 30 days. A 31 here would name a day that
        ' never exists, and nothing in this method checks a day against its month.
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1964"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Monica Bellucci"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Salma"
        BIRD(BIR_DIAG.UBound).Name_Last = "Hayek"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "2"
        BIRD(BIR_DIAG.UBound).DateYear = "1966"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Salma Hayek"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Charlize"
        BIRD(BIR_DIAG.UBound).Name_Last = "Theron"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "7"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Charlize Theron"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Reese"
        BIRD(BIR_DIAG.UBound).Name_Last = "Witherspoon"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "22"
        BIRD(BIR_DIAG.UBound).DateYear = "1976"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Reese Witherspoon"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Sharon"
        BIRD(BIR_DIAG.UBound).Name_Last = "Stone"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        BIRD(BIR_DIAG.UBound).DateYear = "1958"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Sharon Stone"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Steffi"
        BIRD(BIR_DIAG.UBound).Name_Last = "Graf"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        ' Month 6, day 14 is shared with a later individual entry. Repeated pairs like this one
        ' are spread through the set with no pattern, so no section of the set can be assumed free
        ' of them.
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Steffi Graf"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Serena"
        BIRD(BIR_DIAG.UBound).Name_Last = "Williams"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1981"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Serena Williams"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Anna"
        BIRD(BIR_DIAG.UBound).Name_Last = "Kournikova"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "7"
        BIRD(BIR_DIAG.UBound).DateYear = "1981"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Anna Kournikova"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Michael"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jordan"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        BIRD(BIR_DIAG.UBound).DateYear = "1963"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michael Jordan"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Five individual entries share this first name. Two other first names in the set also
        ' reach five entries, and one first name reaches seven.
        BIRD(BIR_DIAG.UBound).Name_First = "Michael"
        BIRD(BIR_DIAG.UBound).Name_Last = "Schumacher"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michael Schumacher"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Shaquille"
        ' Another apostrophe in Name_Last. Display repeats the surname with the apostrophe kept,
        ' so both fields carry the same character.
        BIRD(BIR_DIAG.UBound).Name_Last = "O'Neal"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1972"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Shaquille O'Neal"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "David"
        BIRD(BIR_DIAG.UBound).Name_Last = "Beckham"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "2"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | David Beckham"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Name_First here also has a capital letter after its first one. Name fields keep whatever
        ' capitalization is written, so input typed in a single case can match this entry only
        ' through a case-insensitive comparison.
        BIRD(BIR_DIAG.UBound).Name_First = "LeBron"
        BIRD(BIR_DIAG.UBound).Name_Last = "James"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        ' Month 12 and day 30 appear in three individual entries, this one and two further down.
        ' Day 30 of month 12 is one day before the year's last day, so counting forward from it
        ' reaches month 1 of the next year after two steps.
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1984"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | LeBron James"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Alex"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rodriguez"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "27"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Alex Rodriguez"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tom"
        BIRD(BIR_DIAG.UBound).Name_Last = "Brady"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        BIRD(BIR_DIAG.UBound).DateYear = "1977"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tom Brady"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Brett"
        BIRD(BIR_DIAG.UBound).Name_Last = "Favre"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        ' Another entry with equal month and day, 10 and 10. Like the earlier pair of 11s, it
        ' looks the same whichever of the two fields is read first.
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Brett Favre"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Derek"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jeter"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1974"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Derek Jeter"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Maria"
        BIRD(BIR_DIAG.UBound).Name_Last = "Sharapova"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "19"
        BIRD(BIR_DIAG.UBound).DateYear = "1987"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Maria Sharapova"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Valentino"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rossi"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "16"
        BIRD(BIR_DIAG.UBound).DateYear = "1979"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Valentino Rossi"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Dan"
        BIRD(BIR_DIAG.UBound).Name_Last = "Marino"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "15"
        BIRD(BIR_DIAG.UBound).DateYear = "1961"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Dan Marino"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Michelle"
        ' 1989 is the highest DateYear among the individual entries, and the 1452 further down is
        ' the lowest. Code that works with these years must handle individual years spanning more
        ' than five centuries (1989 − 1452 = 537), before the organization years are added.
        BIRD(BIR_DIAG.UBound).Name_Last = "Wie"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1989"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michelle Wie"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Venus"
        BIRD(BIR_DIAG.UBound).Name_Last = "Williams"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        BIRD(BIR_DIAG.UBound).DateYear = "1980"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Venus Williams"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Annika"
        BIRD(BIR_DIAG.UBound).Name_Last = "Sorenstam"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1970"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Annika Sorenstam"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tiger"
        BIRD(BIR_DIAG.UBound).Name_Last = "Woods"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tiger Woods"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Muhammad"
        BIRD(BIR_DIAG.UBound).Name_Last = "Ali"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        ' Month 1 and day 17 are shared with one earlier and one later individual entry, three in
        ' all.
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Muhammad Ali"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Phil"
        BIRD(BIR_DIAG.UBound).Name_Last = "Mickelson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "16"
        BIRD(BIR_DIAG.UBound).DateYear = "1970"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Phil Mickelson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Kobe"
        BIRD(BIR_DIAG.UBound).Name_Last = "Bryant"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1978"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Kobe Bryant"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Donald"
        BIRD(BIR_DIAG.UBound).Name_Last = "Trump"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Donald Trump"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Bill"
        BIRD(BIR_DIAG.UBound).Name_Last = "Gates"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1955"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Bill Gates"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Warren"
        BIRD(BIR_DIAG.UBound).Name_Last = "Buffett"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1930"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Warren Buffett"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Paul"
        BIRD(BIR_DIAG.UBound).Name_Last = "Allen"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1953"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Paul Allen"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Michael"
        BIRD(BIR_DIAG.UBound).Name_Last = "Dell"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1965"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michael Dell"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        BIRD(BIR_DIAG.UBound).Name_Last = "Soros"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1930"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Soros"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Michael"
        BIRD(BIR_DIAG.UBound).Name_Last = "Bloomberg"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michael Bloomberg"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Charles"
        BIRD(BIR_DIAG.UBound).Name_Last = "Schwab"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1862"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Charles Schwab"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ralph"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lauren"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        ' Month 10, day 14 is shared by two later individual entries, so three entries in all fall
        ' on this pair. Month 10 has 31 days, so every day number up to 31 is valid with it.
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1939"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ralph Lauren"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Richard"
        BIRD(BIR_DIAG.UBound).Name_Last = "Branson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1950"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Richard Branson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Leonardo"
        ' Name_Last starts with a lower-case letter. In an ordinal, case-sensitive ordering, every
        ' lower-case letter sorts after every upper-case one, so this entry would land after all
        ' surnames that start with a capital, even those starting with "Z". Only a
        ' case-insensitive ordering places it under "d".
        BIRD(BIR_DIAG.UBound).Name_Last = "da Vinci"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "15"
        ' This year is centuries older than most of the set, and other entries also fall before
        ' 1900. Code that reads DateYear cannot take the year to be recent or to fit in two
        ' digits.
        BIRD(BIR_DIAG.UBound).DateYear = "1452"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Leonardo da Vinci"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Thomas"
        BIRD(BIR_DIAG.UBound).Name_Last = "Edison"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        ' The next entry has the same DateYear. Years repeat like month-and-day pairs, and two
        ' entries can match on year while differing in month and day.
        BIRD(BIR_DIAG.UBound).DateYear = "1847"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Thomas Edison"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Alexander"
        BIRD(BIR_DIAG.UBound).Name_Last = "Graham Bell"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "3"
        BIRD(BIR_DIAG.UBound).DateYear = "1847"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Alexander Graham Bell"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        ' Name_Last here begins with the same word as two other entries' Name_Last, and Name_First
        ' matches one of those two. A search that checks whether Name_Last starts with a word
        ' returns all three. Picking out this one exactly needs the full Name_Last together with
        ' Name_First.
        BIRD(BIR_DIAG.UBound).Name_Last = "Washington Carver"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "10"
        BIRD(BIR_DIAG.UBound).DateYear = "1864"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Washington Carver"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Benjamin"
        BIRD(BIR_DIAG.UBound).Name_Last = "Franklin"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        ' This is one of several DateYear values below 1800. A date type or library whose range
        ' begins later than these years could not hold them, so any conversion of these fields
        ' into such a type must allow for that.
        BIRD(BIR_DIAG.UBound).DateYear = "1706"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Benjamin Franklin"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Henry"
        BIRD(BIR_DIAG.UBound).Name_Last = "Ford"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1863"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Henry Ford"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "James"
        BIRD(BIR_DIAG.UBound).Name_Last = "Naismith"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1861"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | James Naismith"

        ' From a starting UBound of n, this block fills slot n + 100, the hundredth entry the
        ' method writes.
        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jeffrey"
        BIRD(BIR_DIAG.UBound).Name_Last = "Dahmer"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "21"
        BIRD(BIR_DIAG.UBound).DateYear = "1960"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jeffrey Dahmer"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Dennis"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rader"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1945"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Dennis Rader"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ted"
        BIRD(BIR_DIAG.UBound).Name_Last = "Bundy"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "24"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ted Bundy"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "David"
        BIRD(BIR_DIAG.UBound).Name_Last = "Berkowitz"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1953"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | David Berkowitz"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "John"
        BIRD(BIR_DIAG.UBound).Name_Last = "Wayne Gacey"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "17"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | John Wayne Gacey"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Richard"
        BIRD(BIR_DIAG.UBound).Name_Last = "Ramirez"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        ' Day 29 of month 2 exists only because this year divides by 4 and is not a century year
        ' (1960 / 4 = 490). In three years out of four February has 28 days, so anything that
        ' looks for this entry's date in a given year must handle that day being absent.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1960"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Richard Ramirez"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jack"
        ' As in the entry with the lower-case surname above, Name_Last begins with a lower-case
        ' word, here an article. Name_First holds the one proper name, and Display still follows
        ' first, one space, last.
        BIRD(BIR_DIAG.UBound).Name_Last = "the Ripper"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "24"
        BIRD(BIR_DIAG.UBound).DateYear = "1838"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jack the Ripper"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Theodore"
        BIRD(BIR_DIAG.UBound).Name_Last = "Kaczynski"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "22"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Theodore Kaczynski"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Aretha"
        ' Name_Last equals that of an earlier individual entry with a different first name. A
        ' lookup keyed on Name_Last alone would merge two separate entries.
        BIRD(BIR_DIAG.UBound).Name_Last = "Franklin"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Aretha Franklin"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Bruce"
        BIRD(BIR_DIAG.UBound).Name_Last = "Springsteen"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1949"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Bruce Springsteen"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Paul"
        BIRD(BIR_DIAG.UBound).Name_Last = "McCartney"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1942"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Paul McCartney"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Elton"
        ' Name_Last here is a word that is also Name_First in five other entries. A search run
        ' over both name fields at once returns this entry along with those five, so a search
        ' meant for first names only must look at Name_First alone.
        BIRD(BIR_DIAG.UBound).Name_Last = "John"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        ' Month 3, day 25 was already used by an individual entry a few blocks up.
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1947"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Elton John"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Celine"
        BIRD(BIR_DIAG.UBound).Name_Last = "Dion"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1968"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Celine Dion"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Kenny"
        ' Name_Last is a single letter. Code that expects a surname of some minimum length, or
        ' that builds initials from the name fields, gets all of Name_Last from this one
        ' character.
        BIRD(BIR_DIAG.UBound).Name_Last = "G"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "6"
        BIRD(BIR_DIAG.UBound).DateDay = "5"
        BIRD(BIR_DIAG.UBound).DateYear = "1956"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Kenny G"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Neil"
        BIRD(BIR_DIAG.UBound).Name_Last = "Diamond"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "24"
        BIRD(BIR_DIAG.UBound).DateYear = "1941"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Neil Diamond"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Cher"
        ' A single-name entry sets Name_Last to an empty string explicitly, and keeps the one name
        ' in Name_First.
        BIRD(BIR_DIAG.UBound).Name_Last = ""
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "20"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' The trailing space is what joining Name_First, one space and an empty Name_Last
        ' produces. A trimmed or user-typed name compared with this Display is one character
        ' shorter, so one side has to be trimmed before the two can be equal.
        BIRD(BIR_DIAG.UBound).Display = "I | Cher "

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ashanti"
        BIRD(BIR_DIAG.UBound).Name_Last = ""
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "13"
        BIRD(BIR_DIAG.UBound).DateYear = "1980"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Same shape as the entry above: an empty Name_Last, and a Display that ends in one space
        ' after the name.
        BIRD(BIR_DIAG.UBound).Display = "I | Ashanti "

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Shania"
        BIRD(BIR_DIAG.UBound).Name_Last = "Twain"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "28"
        BIRD(BIR_DIAG.UBound).DateYear = "1965"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Shania Twain"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Diana"
        BIRD(BIR_DIAG.UBound).Name_Last = "Ross"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        ' Month 3, day 26 is shared with an individual entry near the end of the set.
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1944"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Diana Ross"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Janet"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jackson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "16"
        BIRD(BIR_DIAG.UBound).DateYear = "1966"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Janet Jackson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Mariah"
        BIRD(BIR_DIAG.UBound).Name_Last = "Carey"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "27"
        BIRD(BIR_DIAG.UBound).DateYear = "1969"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Mariah Carey"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Whitney"
        BIRD(BIR_DIAG.UBound).Name_Last = "Houston"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "9"
        BIRD(BIR_DIAG.UBound).DateYear = "1963"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Whitney Houston"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tina"
        BIRD(BIR_DIAG.UBound).Name_Last = "Turner"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1939"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tina Turner"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ray"
        BIRD(BIR_DIAG.UBound).Name_Last = "Charles"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        ' Month 9, day 23 repeats an entry earlier in this group of individuals.
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1930"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ray Charles"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Michael"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jackson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        ' Month 8, day 29 is shared with a later individual entry. Month 8 has 31 days, so day 29
        ' exists in every year, unlike day 29 of month 2.
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1958"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Michael Jackson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Stevie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Wonder"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "13"
        BIRD(BIR_DIAG.UBound).DateYear = "1950"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Stevie Wonder"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Willie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Nelson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        ' Day 30 is the last day of month 4, so this entry uses the highest day that month allows.
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1933"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Willie Nelson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Madonna"
        ' Empty Name_Last again, the third single-name entry in the set.
        BIRD(BIR_DIAG.UBound).Name_Last = ""
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "16"
        BIRD(BIR_DIAG.UBound).DateYear = "1958"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Unlike the two single-name entries above, this Display ends right after the name, with
        ' no trailing space. The three single-name entries therefore do not share one Display
        ' shape. A Display rebuilt from the name fields comes out one character longer than this
        ' stored value.
        BIRD(BIR_DIAG.UBound).Display = "I | Madonna"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Peter"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jennings"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1938"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Peter Jennings"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Katie"
        BIRD(BIR_DIAG.UBound).Name_Last = "Couric"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "7"
        BIRD(BIR_DIAG.UBound).DateYear = "1957"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Katie Couric"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Dan"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rather"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        ' The day has to fit its month. 31 is accepted here only because month 10 has 31 days.
        BIRD(BIR_DIAG.UBound).DateDay = "31"
        BIRD(BIR_DIAG.UBound).DateYear = "1931"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Dan Rather"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Brian"
        ' This is the fourth individual whose Name_Last is this same word. The four differ only in
        ' Name_First, so neither name field alone can serve as a key.
        BIRD(BIR_DIAG.UBound).Name_Last = "Williams"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "5"
        BIRD(BIR_DIAG.UBound).DateYear = "1959"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Brian Williams"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Barbara"
        BIRD(BIR_DIAG.UBound).Name_Last = "Walters"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "9"
        BIRD(BIR_DIAG.UBound).DateDay = "25"
        BIRD(BIR_DIAG.UBound).DateYear = "1929"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Barbara Walters"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tom"
        BIRD(BIR_DIAG.UBound).Name_Last = "Brokaw"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1940"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tom Brokaw"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Howard"
        BIRD(BIR_DIAG.UBound).Name_Last = "Stern"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        ' Month 1 and day 12 repeat an earlier individual entry. Nothing here orders or groups
        ' entries that share a month and day; each keeps the slot its block gives it, in the order
        ' written.
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1954"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Howard Stern"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Tom"
        BIRD(BIR_DIAG.UBound).Name_Last = "Joyner"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "23"
        BIRD(BIR_DIAG.UBound).DateYear = "1949"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Tom Joyner"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Sean"
        BIRD(BIR_DIAG.UBound).Name_Last = "Hannity"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        ' The third individual entry with month 12 and day 30.
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1961"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Sean Hannity"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Jim"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rome"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1964"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Jim Rome"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        ' This Name_Last is one whole word. It equals the Name_Last of an earlier individual with
        ' a different first name, and another entry's Name_Last starts with it. An exact match on
        ' Name_Last therefore finds two entries, and a prefix match finds three.
        BIRD(BIR_DIAG.UBound).Name_Last = "Washington"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "22"
        ' 1732 divides by 4 and is not a century year (1732 / 4 = 433), so it counts as a leap
        ' year under the divisible-by-4 rule. That matters only for day 29 of month 2, which this
        ' entry does not use.
        BIRD(BIR_DIAG.UBound).DateYear = "1732"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George Washington"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Theodore"
        BIRD(BIR_DIAG.UBound).Name_Last = "Roosevelt"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "27"
        BIRD(BIR_DIAG.UBound).DateYear = "1858"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Theodore Roosevelt"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Abraham"
        BIRD(BIR_DIAG.UBound).Name_Last = "Lincoln"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "12"
        BIRD(BIR_DIAG.UBound).DateYear = "1809"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Abraham Lincoln"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Thomas"
        BIRD(BIR_DIAG.UBound).Name_Last = "Jefferson"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "13"
        BIRD(BIR_DIAG.UBound).DateYear = "1743"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Thomas Jefferson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Dwight"
        ' The middle initial in Name_Last carries a period here, while another entry further down
        ' writes its middle initial without one. Text matching over Name_Last has to allow for
        ' either form.
        BIRD(BIR_DIAG.UBound).Name_Last = "D. Eisenhower"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1890"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Dwight D. Eisenhower"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "John"
        BIRD(BIR_DIAG.UBound).Name_Last = "Adams"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "30"
        BIRD(BIR_DIAG.UBound).DateYear = "1735"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | John Adams"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Thurgood"
        BIRD(BIR_DIAG.UBound).Name_Last = "Marshall"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "2"
        BIRD(BIR_DIAG.UBound).DateYear = "1908"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Thurgood Marshall"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Barack"
        BIRD(BIR_DIAG.UBound).Name_Last = "Obama"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "4"
        BIRD(BIR_DIAG.UBound).DateYear = "1961"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Barack Obama"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Hillary"
        ' Name_Last equals that of the next entry, which has a different Name_First.
        BIRD(BIR_DIAG.UBound).Name_Last = "Clinton"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "10"
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1947"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Hillary Clinton"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Bill"
        ' The second of the two adjacent entries sharing this Name_Last. From a start of n, they
        ' fill slots n + 146 and n + 147.
        BIRD(BIR_DIAG.UBound).Name_Last = "Clinton"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "19"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Bill Clinton"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "George"
        ' The middle initial here has no period, unlike the initials in the entries at slots n +
        ' 142, n + 156 and n + 157.
        BIRD(BIR_DIAG.UBound).Name_Last = "W Bush"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "7"
        BIRD(BIR_DIAG.UBound).DateDay = "6"
        BIRD(BIR_DIAG.UBound).DateYear = "1946"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | George W Bush"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Ronald"
        BIRD(BIR_DIAG.UBound).Name_Last = "Reagan"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "2"
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1911"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Ronald Reagan"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "John"
        BIRD(BIR_DIAG.UBound).Name_Last = "Kerry"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "12"
        BIRD(BIR_DIAG.UBound).DateDay = "11"
        BIRD(BIR_DIAG.UBound).DateYear = "1943"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | John Kerry"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "John"
        BIRD(BIR_DIAG.UBound).Name_Last = "McCain"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "8"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1936"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | John McCain"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Al"
        BIRD(BIR_DIAG.UBound).Name_Last = "Gore"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        ' Day 31 is valid only in months with 31 days. Month 3 is one of them, so this entry names
        ' a real day in every year.
        BIRD(BIR_DIAG.UBound).DateDay = "31"
        BIRD(BIR_DIAG.UBound).DateYear = "1948"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Al Gore"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Nancy"
        BIRD(BIR_DIAG.UBound).Name_Last = "Pelosi"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "26"
        BIRD(BIR_DIAG.UBound).DateYear = "1940"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Nancy Pelosi"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Condoleezza"
        BIRD(BIR_DIAG.UBound).Name_Last = "Rice"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "11"
        BIRD(BIR_DIAG.UBound).DateDay = "14"
        BIRD(BIR_DIAG.UBound).DateYear = "1954"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Condoleezza Rice"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Colin"
        BIRD(BIR_DIAG.UBound).Name_Last = "Powell"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "4"
        BIRD(BIR_DIAG.UBound).DateDay = "5"
        BIRD(BIR_DIAG.UBound).DateYear = "1937"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Colin Powell"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "John"
        BIRD(BIR_DIAG.UBound).Name_Last = "F. Kennedy"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "29"
        BIRD(BIR_DIAG.UBound).DateYear = "1917"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | John F. Kennedy"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_First = "Harry"
        ' This is the last individual entry. From a start of n it fills slot n + 157, and the
        ' organizations that follow begin at n + 158.
        BIRD(BIR_DIAG.UBound).Name_Last = "S. Truman"
        BIRD(BIR_DIAG.UBound).Name_IO = "I"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "5"
        BIRD(BIR_DIAG.UBound).DateDay = "8"
        BIRD(BIR_DIAG.UBound).DateYear = "1884"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Display = "I | Harry S. Truman"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Name_IO "O" marks an organization. Its name goes in Name_Organization, and Name_First
        ' and Name_Last are not set. All six contact fields are assigned, blank ones included, so
        ' no contact value already in this slot survives into the entry.
        BIRD(BIR_DIAG.UBound).Name_Organization = "Walt Disney World"
        ' An organization's month, day and year go in the same date fields as an individual's, and
        ' DateAD and DisplayType take the same values. Name_IO, the name field used and the
        ' contact fields are what tell the two kinds apart.
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        ' Most organization entries use month 1 and day 1, so DateYear is the only date part that
        ' differs between them.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1923"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = ""
        BIRD(BIR_DIAG.UBound).Contact_City = ""
        BIRD(BIR_DIAG.UBound).Contact_State = ""
        BIRD(BIR_DIAG.UBound).Contact_Zip = ""
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = ""
        ' For organizations, Display is "O | " followed by Name_Organization exactly as written
        ' above.
        BIRD(BIR_DIAG.UBound).Display = "O | Walt Disney World"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Ford Motors"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' The same DateYear appears in a later organization entry, so organization years repeat as
        ' individual years do.
        BIRD(BIR_DIAG.UBound).DateYear = "1903"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Contact_Street carries the whole first address line, whether a street or a box number.
        BIRD(BIR_DIAG.UBound).Contact_Street = "P.O. Box 6248"
        ' City, state and zip are separate fields. Any single-line address has to be assembled
        ' from them, since no field holds the joined form.
        BIRD(BIR_DIAG.UBound).Contact_City = "Dearborn"
        BIRD(BIR_DIAG.UBound).Contact_State = "MI"
        ' Every zip in the set is exactly five digits with no extension, and every state is a
        ' two-letter upper-case code. Nothing here enforces either form; each holds only because
        ' every value is written that way.
        BIRD(BIR_DIAG.UBound).Contact_Zip = "48126"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        ' Phone numbers are stored as text with the dashes already in place, three digits, three
        ' digits, four digits. No formatting is applied to them here.
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "800-392-3673"
        ' Display for an organization carries only the name after its prefix. None of the contact
        ' fields feed into Display, so editing an address leaves Display unchanged.
        BIRD(BIR_DIAG.UBound).Display = "O | Ford Motors"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "American Airlines"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1934"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' Suite and mail-drop details stay in the same street field as the street itself.
        BIRD(BIR_DIAG.UBound).Contact_Street = "4333 Amon Carter Boulevard MD 5443"
        BIRD(BIR_DIAG.UBound).Contact_City = "Fort Worth"
        BIRD(BIR_DIAG.UBound).Contact_State = "TX"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "76155"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "800-321-2121"
        BIRD(BIR_DIAG.UBound).Display = "O | American Airlines"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Sears"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1893"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "3333 Beverly Road"
        BIRD(BIR_DIAG.UBound).Contact_City = "Hoffman Estates"
        BIRD(BIR_DIAG.UBound).Contact_State = "IL"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "60179"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "847-286-2500"
        BIRD(BIR_DIAG.UBound).Display = "O | Sears"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Walmart"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1962"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "702 SW Eighth St"
        BIRD(BIR_DIAG.UBound).Contact_City = "Bentonville"
        BIRD(BIR_DIAG.UBound).Contact_State = "AR"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "72716"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "479-273-4000"
        BIRD(BIR_DIAG.UBound).Display = "O | Walmart"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' The organization name includes a period, and Display carries it unchanged. Code that
        ' splits Display on periods, or treats a dot as the start of an extension, would cut this
        ' name in two.
        BIRD(BIR_DIAG.UBound).Name_Organization = "Amazon.com"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' 1994 is the highest DateYear in the whole set, above the highest individual year of
        ' 1989.
        BIRD(BIR_DIAG.UBound).DateYear = "1994"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "1200 12th Ave South Ste 1200"
        BIRD(BIR_DIAG.UBound).Contact_City = "Seattle"
        BIRD(BIR_DIAG.UBound).Contact_State = "WA"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "98144"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "206-266-1000"
        BIRD(BIR_DIAG.UBound).Display = "O | Amazon.com"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Microsoft"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1975"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "One Microsoft Way"
        BIRD(BIR_DIAG.UBound).Contact_City = "Redmond"
        BIRD(BIR_DIAG.UBound).Contact_State = "WA"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "98052"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "425-882-8080"
        BIRD(BIR_DIAG.UBound).Display = "O | Microsoft"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' Name_Organization is written without an apostrophe, yet Contact_Street a few lines down
        ' spells the same word with one. Each field is typed by hand, so matching this entry by
        ' name needs the spelling used in Name_Organization and Display, not the one in the
        ' street.
        BIRD(BIR_DIAG.UBound).Name_Organization = "McDonalds"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1948"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "2111 McDonald's Dr"
        BIRD(BIR_DIAG.UBound).Contact_City = "Oak Plaza"
        BIRD(BIR_DIAG.UBound).Contact_State = "IL"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "60523"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "630-623-3000"
        BIRD(BIR_DIAG.UBound).Display = "O | McDonalds"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Coca Cola"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' This DateYear also belongs to a later organization entry.
        BIRD(BIR_DIAG.UBound).DateYear = "1892"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "2500 Windy Ridge Parkway"
        BIRD(BIR_DIAG.UBound).Contact_City = "Atlanta"
        BIRD(BIR_DIAG.UBound).Contact_State = "GA"
        ' A later organization entry has this same zip, with the same city and state. Contact
        ' fields are not keys, so two entries can share any of them.
        BIRD(BIR_DIAG.UBound).Contact_Zip = "30339"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "770-989-3000"
        BIRD(BIR_DIAG.UBound).Display = "O | Coca Cola"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Campbell Soup"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1869"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "1 Campbell Place"
        BIRD(BIR_DIAG.UBound).Contact_City = "Camden"
        BIRD(BIR_DIAG.UBound).Contact_State = "NJ"
        ' The zip keeps its leading zero only while it stays text. Read as a number, "08103"
        ' becomes 8103 and loses a digit.
        BIRD(BIR_DIAG.UBound).Contact_Zip = "08103"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "856-342-4800"
        BIRD(BIR_DIAG.UBound).Display = "O | Campbell Soup"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Xerox"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1906"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "800 Long Ridge Road"
        BIRD(BIR_DIAG.UBound).Contact_City = "Stamford"
        BIRD(BIR_DIAG.UBound).Contact_State = "CT"
        ' Three organization zips begin with 0: this one, the one in the block above and the one
        ' in the next block that has an address. Each keeps five characters only while it stays
        ' text.
        BIRD(BIR_DIAG.UBound).Contact_Zip = "06904"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "203-968-3000"
        BIRD(BIR_DIAG.UBound).Display = "O | Xerox"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Kodak"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1892"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' An organization with no contact details still has all six contact fields set to empty
        ' strings, the same as the first organization entry.
        BIRD(BIR_DIAG.UBound).Contact_Street = ""
        BIRD(BIR_DIAG.UBound).Contact_City = ""
        BIRD(BIR_DIAG.UBound).Contact_State = ""
        BIRD(BIR_DIAG.UBound).Contact_Zip = ""
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = ""
        BIRD(BIR_DIAG.UBound).Display = "O | Kodak"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "General Electric"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1919"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "3135 Easton Turnpike"
        BIRD(BIR_DIAG.UBound).Contact_City = "Fairfield"
        BIRD(BIR_DIAG.UBound).Contact_State = "CT"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "06431"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "203-373-2211"
        BIRD(BIR_DIAG.UBound).Display = "O | General Electric"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Toyota"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1937"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        ' This is the third and last organization with every contact field blank. The other
        ' organizations all fill street, city, state, zip and phone, and no organization sets an
        ' email.
        BIRD(BIR_DIAG.UBound).Contact_Street = ""
        BIRD(BIR_DIAG.UBound).Contact_City = ""
        BIRD(BIR_DIAG.UBound).Contact_State = ""
        BIRD(BIR_DIAG.UBound).Contact_Zip = ""
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = ""
        BIRD(BIR_DIAG.UBound).Display = "O | Toyota"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        ' The hyphen inside the name is plain text, and Display repeats it exactly.
        BIRD(BIR_DIAG.UBound).Name_Organization = "Anheuser-Busch"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' The same DateYear is used by the last entry in the method.
        BIRD(BIR_DIAG.UBound).DateYear = "1852"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "One Busch Place"
        BIRD(BIR_DIAG.UBound).Contact_City = "St. Louis"
        BIRD(BIR_DIAG.UBound).Contact_State = "MO"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "63118"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "314-577-2000"
        BIRD(BIR_DIAG.UBound).Display = "O | Anheuser-Busch"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "American Express"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' 1850 is the lowest DateYear among the organization entries.
        BIRD(BIR_DIAG.UBound).DateYear = "1850"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "200 Vesey Street"
        BIRD(BIR_DIAG.UBound).Contact_City = "New York"
        BIRD(BIR_DIAG.UBound).Contact_State = "NY"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "10285"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "212-640-2000"
        BIRD(BIR_DIAG.UBound).Display = "O | American Express"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Exxon-Mobil"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1870"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "5959 Las Colinas Boulevard"
        BIRD(BIR_DIAG.UBound).Contact_City = "Irving"
        BIRD(BIR_DIAG.UBound).Contact_State = "TX"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "75039"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "972-444-1000"
        BIRD(BIR_DIAG.UBound).Display = "O | Exxon-Mobil"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Home Depot"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1978"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "2455 Paces Ferry Rd NW"
        ' Same city, state and zip as an earlier organization entry.
        BIRD(BIR_DIAG.UBound).Contact_City = "Atlanta"
        BIRD(BIR_DIAG.UBound).Contact_State = "GA"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "30339"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "770-433-8211"
        BIRD(BIR_DIAG.UBound).Display = "O | Home Depot"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Intel"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        BIRD(BIR_DIAG.UBound).DateYear = "1968"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "2200 Mission College Blvd"
        BIRD(BIR_DIAG.UBound).Contact_City = "Santa Clara"
        BIRD(BIR_DIAG.UBound).Contact_State = "CA"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "95052"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "408-765-8080"
        BIRD(BIR_DIAG.UBound).Display = "O | Intel"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Harley Davidson"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "1"
        BIRD(BIR_DIAG.UBound).DateDay = "1"
        ' Same DateYear as the second organization entry, at slot n + 159.
        BIRD(BIR_DIAG.UBound).DateYear = "1903"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "3700 West Juneau Avenue"
        BIRD(BIR_DIAG.UBound).Contact_City = "Milwaukee"
        BIRD(BIR_DIAG.UBound).Contact_State = "WI"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "53208"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "414-342-4680"
        BIRD(BIR_DIAG.UBound).Display = "O | Harley Davidson"

        BIR_DIAG.UBound = BIR_DIAG.UBound + 1
        BIRD(BIR_DIAG.UBound).Name_Organization = "Wells Fargo"
        BIRD(BIR_DIAG.UBound).Name_IO = "O"
        ' This is the only organization entry whose month and day are not 1 and 1.
        BIRD(BIR_DIAG.UBound).DateMonth_Number = "3"
        BIRD(BIR_DIAG.UBound).DateDay = "18"
        BIRD(BIR_DIAG.UBound).DateYear = "1852"
        BIRD(BIR_DIAG.UBound).DateAD = "AD"
        BIRD(BIR_DIAG.UBound).DisplayType = "R"
        BIRD(BIR_DIAG.UBound).Contact_Street = "420 Montgomery St"
        BIRD(BIR_DIAG.UBound).Contact_City = "San Francisco"
        BIRD(BIR_DIAG.UBound).Contact_State = "CA"
        BIRD(BIR_DIAG.UBound).Contact_Zip = "94104"
        BIRD(BIR_DIAG.UBound).Contact_Email = ""
        ' Three organization phone numbers start with the same three digits: this one and those in
        ' the second and third organization entries. Phone values are never compared or checked
        ' here, so repeats have no effect on loading.
        BIRD(BIR_DIAG.UBound).Contact_Phone1 = "800-411-4932"
        ' This is the last entry. When the method returns, BIR_DIAG.UBound equals its starting
        ' value plus 178.
        BIRD(BIR_DIAG.UBound).Display = "O | Wells Fargo"
    End Sub

End Module
