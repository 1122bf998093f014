Partial Public Class Global_Editing_2013_Form
    Inherits PESLib.Player.FormExtended


    ''' <summary>
    ''' Applies the operation chosen in CBoxMethode to the 23 rating columns of every row in
    ''' tableStats, changing the rows in place. The operation is picked by item position. Index 0
    ''' subtracts, 1 adds, 2 sets, 3 lowers by percent, 4 raises by percent, 5 caps, 6 floors and 7
    ''' limits a range. Reordering the combo box items changes which operation runs. Adding a rating
    ''' column means adding it to all eight cases.
    ''' </summary>
    Private Sub Methode_All_Ability_99()

        ' These locals are shared by every case and overwritten for each row. Every case that
        ' reads them reads all 23 before it writes any of them, so no value carries over from one
        ' row to the next.
        Dim TacticalDribbling, TacticalClearing, TacticalDribbleAccuracy, TacticalDribbleSpeed, TacticalAggression, TacticalMentality, TacticalPositioning, TacticalReturnPass, TacticalOffTheBall, TacticalTightMarking As Integer
        Dim Number, HeadingAccuracy, Finishing, Heading, Topspin, Acceleration, Balance, Stamina, Dribbling, SpeedDribblingCourse, ShortPassing, SpeedShortPass, LongPassing, SpeedLongPass, BallControl, Sprint, ReactionTime As Integer
        ' SelectedIndex is -1 when no item is selected. That index, or any index above 7, matches
        ' no case, so the table is left exactly as it was.
        Dim ChoiceSelect As Integer = CBoxMethode.SelectedIndex
        ' Progress is 0 and only seeds the reset of the bar on the next line. The loops move the
        ' bar with Increment and never read Progress again, so the bar always starts a run at 0,
        ' even when no case matches.
        Dim Progress As Integer = 0
        ' Resets the bar so that each run starts from empty. Its Maximum is set only inside the
        ' loops, once at least one row exists.
        Me.ToolStripProgressBar1.Value = Progress
        ' Every case walks the rows from index 0 to Count - 1 and writes straight into tableStats,
        ' one row at a time. If an error stops a run part way, the rows before it keep their new
        ' ratings and the rows after it keep their old ones. Nothing in this method undoes a
        ' partial run. The numbers in the Case labels are item positions in CBoxMethode, read once
        ' into ChoiceSelect before any row is touched.
        Select Case (ChoiceSelect)
            ' Case 0 subtracts NUDStats.Value from every rating and floors the result at 1, so 5 -
            ' 10 = -5 is stored as 1. There is no upper check in this case.
            Case 0
                ' MaximumProgress is the row count, taken before the loop. It sets both the loop's
                ' last index and, minus one, the bar's Maximum. The loop and the bar therefore
                ' agree on how many rows there are, and after the last row the bar is at its end.
                Dim MaximumProgress As Integer = tableStats.Count
                ' On an empty table the upper bound is -1 and the loop body never runs. Nothing
                ' changes, and the bar's Maximum is never set to -1, which a ProgressBar rejects.
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    ' The locals pair with columns through these reads, not through their names.
                    ' Finishing holds Attaque, BallControl holds Defense, HeadingAccuracy holds
                    ' ConditionPhysique, Stamina holds TechniqueGardien, and so on down the list.
                    ' Each write below must use the same local that its own column was read into.
                    ' CInt rounds a fractional cell value to the nearest whole number and sends
                    ' halves to the even one, so 67.5 reads as 68 and 66.5 reads as 66.
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    ' The reads for the whole row happen before any write. If one of the 23 cells
                    ' can't be converted, for example an empty one, CInt raises an error during
                    ' these reads. The current row is then left exactly as it was, and the rows
                    ' handled before it keep their changes.
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    ' HeadingAccuracy carries ConditionPhysique here and is written back to
                    ' ConditionPhysique below, not to Tete, which goes through Heading. Anyone
                    ' renaming these locals has to keep each read paired with its own write. The
                    ' compiler cannot catch a swap, because every local has the same type.
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    ' TacticalMentality carries PrDribble, while PuissanceTir goes through
                    ' Dribbling and Mental goes through TacticalDribbleSpeed. Names and columns do
                    ' not line up. To trace a rating, follow the column string from its read to
                    ' its write rather than the local's name.
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    ' Dribbling carries PuissanceTir in every case that reads it, so its write
                    ' below must target PuissanceTir too. Writing it into PrDribble would copy the
                    ' shot rating over the dribble rating without any error.
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    ' Inside the double quotes the apostrophe is part of the column name, not the
                    ' start of a comment. The same spelling is used in every case, and a change in
                    ' one case has to be made in all eight.
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))

                    ' NUDStats.Value is a Decimal, so each difference is worked out in Decimal and
                    ' then written back. The cell's own column type decides what is finally
                    ' stored.
                    tableStats.Item(Rang).Item("Attaque") = Finishing - Me.NUDStats.Value
                    ' Each write pairs with the read of the same column above. Example with an
                    ' amount of 10: Defense 62 is written as 52, and the floor leaves it alone
                    ' because 52 is not below 1. With an amount of 0 the case still rewrites every
                    ' rating from its CInt value, so a stored 67.5 comes back as 68 and a stored
                    ' 66.5 as 66.
                    tableStats.Item(Rang).Item("Defense") = BallControl - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Equilibre") = TacticalPositioning - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("ConditionPhysique") = HeadingAccuracy - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VitesseMaximum") = Sprint - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Reaction") = ReactionTime - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Agilite") = Acceleration - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrDribble") = TacticalMentality - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtDribble") = SpeedDribblingCourse - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrPasseCourte") = TacticalClearing - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseCourte") = SpeedShortPass - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrPasseLongue") = TacticalDribbling - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseLongue") = SpeedLongPass - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionTir") = TacticalDribbleAccuracy - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PuissanceTir") = Dribbling - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionCF") = TacticalReturnPass - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Effet") = Topspin - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Tete") = Heading - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Detente") = Balance - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Technique") = ShortPassing - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Mental") = TacticalDribbleSpeed - Me.NUDStats.Value
                    tableStats.Item(Rang).Item("TechniqueGardien") = Stamina - Me.NUDStats.Value
                    ' Jeud'equipe is the last of the 23 columns written, in the same order as the
                    ' reads. The order between columns doesn't change the result, since each write
                    ' uses only its own column's old value.
                    tableStats.Item(Rang).Item("Jeud'equipe") = TacticalOffTheBall - Me.NUDStats.Value
                    ' The floor runs after the writes and tests the stored cell, not the local. It
                    ' must stay below the writes, because moving it above them would test the old
                    ' rating and let a negative result through.
                    If tableStats.Item(Rang).Item("Attaque") < 1 Then tableStats.Item(Rang).Item("Attaque") = 1
                    ' Example with an amount of 10: Defense 5 is written as -5 and then replaced
                    ' by 1, while Defense 50 becomes 40 and is kept. Each test reads the cell
                    ' again, so it sees the value the write just stored.
                    If tableStats.Item(Rang).Item("Defense") < 1 Then tableStats.Item(Rang).Item("Defense") = 1
                    If tableStats.Item(Rang).Item("Equilibre") < 1 Then tableStats.Item(Rang).Item("Equilibre") = 1
                    If tableStats.Item(Rang).Item("ConditionPhysique") < 1 Then tableStats.Item(Rang).Item("ConditionPhysique") = 1
                    If tableStats.Item(Rang).Item("VitesseMaximum") < 1 Then tableStats.Item(Rang).Item("VitesseMaximum") = 1
                    If tableStats.Item(Rang).Item("Reaction") < 1 Then tableStats.Item(Rang).Item("Reaction") = 1
                    If tableStats.Item(Rang).Item("Agilite") < 1 Then tableStats.Item(Rang).Item("Agilite") = 1
                    If tableStats.Item(Rang).Item("PrDribble") < 1 Then tableStats.Item(Rang).Item("PrDribble") = 1
                    If tableStats.Item(Rang).Item("VtDribble") < 1 Then tableStats.Item(Rang).Item("VtDribble") = 1
                    If tableStats.Item(Rang).Item("PrPasseCourte") < 1 Then tableStats.Item(Rang).Item("PrPasseCourte") = 1
                    If tableStats.Item(Rang).Item("VtPasseCourte") < 1 Then tableStats.Item(Rang).Item("VtPasseCourte") = 1
                    If tableStats.Item(Rang).Item("PrPasseLongue") < 1 Then tableStats.Item(Rang).Item("PrPasseLongue") = 1
                    If tableStats.Item(Rang).Item("VtPasseLongue") < 1 Then tableStats.Item(Rang).Item("VtPasseLongue") = 1
                    If tableStats.Item(Rang).Item("PrecisionTir") < 1 Then tableStats.Item(Rang).Item("PrecisionTir") = 1
                    If tableStats.Item(Rang).Item("PuissanceTir") < 1 Then tableStats.Item(Rang).Item("PuissanceTir") = 1
                    If tableStats.Item(Rang).Item("PrecisionCF") < 1 Then tableStats.Item(Rang).Item("PrecisionCF") = 1
                    If tableStats.Item(Rang).Item("Effet") < 1 Then tableStats.Item(Rang).Item("Effet") = 1
                    If tableStats.Item(Rang).Item("Tete") < 1 Then tableStats.Item(Rang).Item("Tete") = 1
                    If tableStats.Item(Rang).Item("Detente") < 1 Then tableStats.Item(Rang).Item("Detente") = 1
                    If tableStats.Item(Rang).Item("Technique") < 1 Then tableStats.Item(Rang).Item("Technique") = 1
                    If tableStats.Item(Rang).Item("Mental") < 1 Then tableStats.Item(Rang).Item("Mental") = 1
                    If tableStats.Item(Rang).Item("TechniqueGardien") < 1 Then tableStats.Item(Rang).Item("TechniqueGardien") = 1
                    ' Once this last floor has run, no rating in the row is below 1. Ratings above
                    ' 99 are not checked in this case.
                    If tableStats.Item(Rang).Item("Jeud'equipe") < 1 Then tableStats.Item(Rang).Item("Jeud'equipe") = 1
                    ' Maximum is set to Count - 1, which is at least 0 here because the body only
                    ' runs once a row exists. Moving this line above the loop would pass -1 when
                    ' the table is empty.
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    ' Increment adds 1 per row, and ProgressBar holds the result at Maximum.
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 1 adds NUDStats.Value to every rating and caps the result at 99, so 95 + 10 =
            ' 105 is stored as 99. There is no lower check in this case.
            Case 1
                ' Case 1 declares its own MaximumProgress and loop, as every case does. A change
                ' to the loop or to the progress handling has to be made in all eight places to
                ' keep the cases alike.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    ' All 23 ratings are read before any write. Each write uses only the old value
                    ' of its own column, so the order of the writes between columns does not
                    ' matter.
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    ' These reads use the same column-to-local pairing as case 0. A rating column
                    ' added to this method needs a local, a read, a write and a clamp in this
                    ' case, and the same in every other case that computes from the locals.
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))

                    ' The sum is worked out in Decimal from the value read before this row was
                    ' touched, so running the case twice adds the amount twice.
                    tableStats.Item(Rang).Item("Attaque") = Finishing + Me.NUDStats.Value
                    ' Example with an amount of 15: Defense 60 becomes 75 and passes the cap
                    ' unchanged, while Defense 90 becomes 105 and is stored as 99. Every rating
                    ' that ends above 99 is held at 99.
                    tableStats.Item(Rang).Item("Defense") = BallControl + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Equilibre") = TacticalPositioning + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("ConditionPhysique") = HeadingAccuracy + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VitesseMaximum") = Sprint + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Reaction") = ReactionTime + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Agilite") = Acceleration + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrDribble") = TacticalMentality + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtDribble") = SpeedDribblingCourse + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrPasseCourte") = TacticalClearing + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseCourte") = SpeedShortPass + Me.NUDStats.Value
                    ' PrPasseLongue goes through TacticalDribbling and PrPasseCourte through
                    ' TacticalClearing, matching the reads above. Swapping the two locals would
                    ' exchange the long-pass and short-pass ratings without any error.
                    tableStats.Item(Rang).Item("PrPasseLongue") = TacticalDribbling + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseLongue") = SpeedLongPass + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionTir") = TacticalDribbleAccuracy + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PuissanceTir") = Dribbling + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionCF") = TacticalReturnPass + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Effet") = Topspin + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Tete") = Heading + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Detente") = Balance + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Technique") = ShortPassing + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Mental") = TacticalDribbleSpeed + Me.NUDStats.Value
                    tableStats.Item(Rang).Item("TechniqueGardien") = Stamina + Me.NUDStats.Value
                    ' After this write every rating holds its old value plus the amount. Nothing
                    ' is clamped yet, so a cell can hold a value such as 105 until the cap lines
                    ' below run.
                    tableStats.Item(Rang).Item("Jeud'equipe") = TacticalOffTheBall + Me.NUDStats.Value
                    ' The cap tests the stored cell after the writes. It must stay below them, or
                    ' it would test the old rating and let 105 through.
                    If tableStats.Item(Rang).Item("Attaque") > 99 Then tableStats.Item(Rang).Item("Attaque") = 99
                    ' Each cap reads its cell again after the writes, so it sees the sum, not the
                    ' old rating. With an amount of 5, Defense 97 is written as 102 and then
                    ' brought down to 99.
                    If tableStats.Item(Rang).Item("Defense") > 99 Then tableStats.Item(Rang).Item("Defense") = 99
                    If tableStats.Item(Rang).Item("Equilibre") > 99 Then tableStats.Item(Rang).Item("Equilibre") = 99
                    If tableStats.Item(Rang).Item("ConditionPhysique") > 99 Then tableStats.Item(Rang).Item("ConditionPhysique") = 99
                    If tableStats.Item(Rang).Item("VitesseMaximum") > 99 Then tableStats.Item(Rang).Item("VitesseMaximum") = 99
                    If tableStats.Item(Rang).Item("Reaction") > 99 Then tableStats.Item(Rang).Item("Reaction") = 99
                    If tableStats.Item(Rang).Item("Agilite") > 99 Then tableStats.Item(Rang).Item("Agilite") = 99
                    If tableStats.Item(Rang).Item("PrDribble") > 99 Then tableStats.Item(Rang).Item("PrDribble") = 99
                    If tableStats.Item(Rang).Item("VtDribble") > 99 Then tableStats.Item(Rang).Item("VtDribble") = 99
                    If tableStats.Item(Rang).Item("PrPasseCourte") > 99 Then tableStats.Item(Rang).Item("PrPasseCourte") = 99
                    If tableStats.Item(Rang).Item("VtPasseCourte") > 99 Then tableStats.Item(Rang).Item("VtPasseCourte") = 99
                    If tableStats.Item(Rang).Item("PrPasseLongue") > 99 Then tableStats.Item(Rang).Item("PrPasseLongue") = 99
                    If tableStats.Item(Rang).Item("VtPasseLongue") > 99 Then tableStats.Item(Rang).Item("VtPasseLongue") = 99
                    If tableStats.Item(Rang).Item("PrecisionTir") > 99 Then tableStats.Item(Rang).Item("PrecisionTir") = 99
                    If tableStats.Item(Rang).Item("PuissanceTir") > 99 Then tableStats.Item(Rang).Item("PuissanceTir") = 99
                    If tableStats.Item(Rang).Item("PrecisionCF") > 99 Then tableStats.Item(Rang).Item("PrecisionCF") = 99
                    If tableStats.Item(Rang).Item("Effet") > 99 Then tableStats.Item(Rang).Item("Effet") = 99
                    If tableStats.Item(Rang).Item("Tete") > 99 Then tableStats.Item(Rang).Item("Tete") = 99
                    If tableStats.Item(Rang).Item("Detente") > 99 Then tableStats.Item(Rang).Item("Detente") = 99
                    If tableStats.Item(Rang).Item("Technique") > 99 Then tableStats.Item(Rang).Item("Technique") = 99
                    If tableStats.Item(Rang).Item("Mental") > 99 Then tableStats.Item(Rang).Item("Mental") = 99
                    If tableStats.Item(Rang).Item("TechniqueGardien") > 99 Then tableStats.Item(Rang).Item("TechniqueGardien") = 99
                    ' Once this last cap has run, no rating in the row is above 99. Values below 1
                    ' are not checked in this case.
                    If tableStats.Item(Rang).Item("Jeud'equipe") > 99 Then tableStats.Item(Rang).Item("Jeud'equipe") = 99
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    ' With 3 rows, Maximum is 2, and the three calls take the bar from 0 to 1, to
                    ' 2, and then hold it at 2, so it ends full.
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 2 writes NUDStats.Value into all 23 ratings of every row without reading them
            ' first. There is no 1 or 99 check, so the stored value is whatever NUDStats allows.
            Case 2
                ' Case 2 reads no cell, so a cell that CInt could not convert does not stop this
                ' case; it is simply overwritten with the spinner value.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    ' Every row receives the same value, so the ratings no longer differ between
                    ' players after this case.
                    tableStats.Item(Rang).Item("Attaque") = Me.NUDStats.Value
                    ' Running case 2 twice gives the same result as running it once. Cases 0, 1, 3
                    ' and 4 are different: each run applies their change again to what the
                    ' previous run left.
                    tableStats.Item(Rang).Item("Defense") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Equilibre") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("ConditionPhysique") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VitesseMaximum") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Reaction") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Agilite") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrDribble") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtDribble") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrPasseCourte") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseCourte") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrPasseLongue") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("VtPasseLongue") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionTir") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PuissanceTir") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("PrecisionCF") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Effet") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Tete") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Detente") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Technique") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("Mental") = Me.NUDStats.Value
                    tableStats.Item(Rang).Item("TechniqueGardien") = Me.NUDStats.Value
                    ' There is no progress step before the last column; the bar moves only after
                    ' all 23 ratings of a row are written.
                    tableStats.Item(Rang).Item("Jeud'equipe") = Me.NUDStats.Value
                    ' Maximum is set to the last row index on every pass, so the bar ends full
                    ' after the last row, as in the other cases.
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 3 lowers each rating by NUDStats.Value percent of its own value, so 75 at 10
            ' percent gives 75 - 7.5 = 67.5. The arithmetic is Decimal, so the fraction is kept
            ' here rather than cut off.
            Case 3
                ' Case 3 uses the same local for each column as the earlier cases; only the
                ' formula and the check after it differ.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    ' The percent is taken of the CInt value, not of the stored cell. A stored
                    ' 67.5 is read as 68, so a second run at 10 percent gives 68 - 6.8 = 61.2
                    ' rather than 67.5 - 6.75 = 60.75.
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))

                    ' At 100 percent a rating becomes 0, and above 100 percent it turns negative:
                    ' 80 at 150 percent gives 80 - 120 = -40. The floor below stores both results
                    ' as 1.
                    tableStats.Item(Rang).Item("Attaque") = Finishing - (Finishing * Me.NUDStats.Value / 100)
                    ' Each rating loses the same share of itself. At 10 percent, ratings of 80 and
                    ' 40 lose 8 and 4 and become 72 and 36. Their ratio stays the same while the
                    ' gap between them shrinks from 40 to 36.
                    tableStats.Item(Rang).Item("Defense") = BallControl - (BallControl * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Equilibre") = TacticalPositioning - (TacticalPositioning * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("ConditionPhysique") = HeadingAccuracy - (HeadingAccuracy * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VitesseMaximum") = Sprint - (Sprint * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Reaction") = ReactionTime - (ReactionTime * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Agilite") = Acceleration - (Acceleration * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrDribble") = TacticalMentality - (TacticalMentality * Me.NUDStats.Value / 100)
                    ' SpeedDribblingCourse carries VtDribble. At 25 percent, a VtDribble of 60
                    ' loses 15 and becomes 45.
                    tableStats.Item(Rang).Item("VtDribble") = SpeedDribblingCourse - (SpeedDribblingCourse * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrPasseCourte") = TacticalClearing - (TacticalClearing * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VtPasseCourte") = SpeedShortPass - (SpeedShortPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrPasseLongue") = TacticalDribbling - (TacticalDribbling * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VtPasseLongue") = SpeedLongPass - (SpeedLongPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrecisionTir") = TacticalDribbleAccuracy - (TacticalDribbleAccuracy * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PuissanceTir") = Dribbling - (Dribbling * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrecisionCF") = TacticalReturnPass - (TacticalReturnPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Effet") = Topspin - (Topspin * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Tete") = Heading - (Heading * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Detente") = Balance - (Balance * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Technique") = ShortPassing - (ShortPassing * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Mental") = TacticalDribbleSpeed - (TacticalDribbleSpeed * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("TechniqueGardien") = Stamina - (Stamina * Me.NUDStats.Value / 100)
                    ' After this write every rating holds its reduced value, which may have a
                    ' fraction and may be 0 or negative. The floor block below is what brings such
                    ' values back to at least 1.
                    tableStats.Item(Rang).Item("Jeud'equipe") = TacticalOffTheBall - (TacticalOffTheBall * Me.NUDStats.Value / 100)

                    ' As in case 0, this floor tests the stored cell and so must follow the
                    ' writes.
                    If tableStats.Item(Rang).Item("Attaque") < 1 Then tableStats.Item(Rang).Item("Attaque") = 1
                    ' Example at 100 percent: Defense 70 is written as 0 and then raised to 1. At
                    ' 50 percent the same rating becomes 35 and is kept.
                    If tableStats.Item(Rang).Item("Defense") < 1 Then tableStats.Item(Rang).Item("Defense") = 1
                    If tableStats.Item(Rang).Item("Equilibre") < 1 Then tableStats.Item(Rang).Item("Equilibre") = 1
                    If tableStats.Item(Rang).Item("ConditionPhysique") < 1 Then tableStats.Item(Rang).Item("ConditionPhysique") = 1
                    If tableStats.Item(Rang).Item("VitesseMaximum") < 1 Then tableStats.Item(Rang).Item("VitesseMaximum") = 1
                    If tableStats.Item(Rang).Item("Reaction") < 1 Then tableStats.Item(Rang).Item("Reaction") = 1
                    If tableStats.Item(Rang).Item("Agilite") < 1 Then tableStats.Item(Rang).Item("Agilite") = 1
                    If tableStats.Item(Rang).Item("PrDribble") < 1 Then tableStats.Item(Rang).Item("PrDribble") = 1
                    If tableStats.Item(Rang).Item("VtDribble") < 1 Then tableStats.Item(Rang).Item("VtDribble") = 1
                    If tableStats.Item(Rang).Item("PrPasseCourte") < 1 Then tableStats.Item(Rang).Item("PrPasseCourte") = 1
                    If tableStats.Item(Rang).Item("VtPasseCourte") < 1 Then tableStats.Item(Rang).Item("VtPasseCourte") = 1
                    If tableStats.Item(Rang).Item("PrPasseLongue") < 1 Then tableStats.Item(Rang).Item("PrPasseLongue") = 1
                    If tableStats.Item(Rang).Item("VtPasseLongue") < 1 Then tableStats.Item(Rang).Item("VtPasseLongue") = 1
                    If tableStats.Item(Rang).Item("PrecisionTir") < 1 Then tableStats.Item(Rang).Item("PrecisionTir") = 1
                    If tableStats.Item(Rang).Item("PuissanceTir") < 1 Then tableStats.Item(Rang).Item("PuissanceTir") = 1
                    If tableStats.Item(Rang).Item("PrecisionCF") < 1 Then tableStats.Item(Rang).Item("PrecisionCF") = 1
                    If tableStats.Item(Rang).Item("Effet") < 1 Then tableStats.Item(Rang).Item("Effet") = 1
                    If tableStats.Item(Rang).Item("Tete") < 1 Then tableStats.Item(Rang).Item("Tete") = 1
                    If tableStats.Item(Rang).Item("Detente") < 1 Then tableStats.Item(Rang).Item("Detente") = 1
                    If tableStats.Item(Rang).Item("Technique") < 1 Then tableStats.Item(Rang).Item("Technique") = 1
                    If tableStats.Item(Rang).Item("Mental") < 1 Then tableStats.Item(Rang).Item("Mental") = 1
                    If tableStats.Item(Rang).Item("TechniqueGardien") < 1 Then tableStats.Item(Rang).Item("TechniqueGardien") = 1
                    ' Once this last floor has run, no rating in the row is below 1. There is no
                    ' cap in this case.
                    If tableStats.Item(Rang).Item("Jeud'equipe") < 1 Then tableStats.Item(Rang).Item("Jeud'equipe") = 1
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 4 raises each rating by NUDStats.Value percent of its own value, so higher
            ' ratings gain more. At 10 percent, 50 becomes 55 and 90 becomes 99.
            Case 4
                ' Case 4 mirrors case 3, with an addition in place of the subtraction and a cap at
                ' 99 in place of the floor at 1.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    ' As in case 3, the percent is taken of the CInt value. A stored 49.5 is read
                    ' as 50, so 10 percent adds 5, not 4.95.
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))

                    ' A high rating can pass the limit: 90 at 20 percent gives 90 + 18 = 108,
                    ' which the cap below stores as 99.
                    tableStats.Item(Rang).Item("Attaque") = Finishing + (Finishing * Me.NUDStats.Value / 100)
                    ' At 0 percent each product is 0, so every rating is written back as its CInt
                    ' value, and a stored 49.5 becomes 50.
                    tableStats.Item(Rang).Item("Defense") = BallControl + (BallControl * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Equilibre") = TacticalPositioning + (TacticalPositioning * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("ConditionPhysique") = HeadingAccuracy + (HeadingAccuracy * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VitesseMaximum") = Sprint + (Sprint * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Reaction") = ReactionTime + (ReactionTime * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Agilite") = Acceleration + (Acceleration * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrDribble") = TacticalMentality + (TacticalMentality * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VtDribble") = SpeedDribblingCourse + (SpeedDribblingCourse * Me.NUDStats.Value / 100)
                    ' At 10 percent, a PrPasseCourte of 33, read through TacticalClearing, gives
                    ' 33 + 3.3 = 36.3.
                    tableStats.Item(Rang).Item("PrPasseCourte") = TacticalClearing + (TacticalClearing * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VtPasseCourte") = SpeedShortPass + (SpeedShortPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrPasseLongue") = TacticalDribbling + (TacticalDribbling * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("VtPasseLongue") = SpeedLongPass + (SpeedLongPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrecisionTir") = TacticalDribbleAccuracy + (TacticalDribbleAccuracy * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PuissanceTir") = Dribbling + (Dribbling * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("PrecisionCF") = TacticalReturnPass + (TacticalReturnPass * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Effet") = Topspin + (Topspin * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Tete") = Heading + (Heading * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Detente") = Balance + (Balance * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Technique") = ShortPassing + (ShortPassing * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("Mental") = TacticalDribbleSpeed + (TacticalDribbleSpeed * Me.NUDStats.Value / 100)
                    tableStats.Item(Rang).Item("TechniqueGardien") = Stamina + (Stamina * Me.NUDStats.Value / 100)
                    ' After this last write a rating can stand above 99: 95 at 10 percent gives
                    ' 104.5, which the cap below stores as 99.
                    tableStats.Item(Rang).Item("Jeud'equipe") = TacticalOffTheBall + (TacticalOffTheBall * Me.NUDStats.Value / 100)

                    ' The cap at 99 tests the stored cell, so it must stay after the writes.
                    If tableStats.Item(Rang).Item("Attaque") > 99 Then tableStats.Item(Rang).Item("Attaque") = 99
                    If tableStats.Item(Rang).Item("Defense") > 99 Then tableStats.Item(Rang).Item("Defense") = 99
                    If tableStats.Item(Rang).Item("Equilibre") > 99 Then tableStats.Item(Rang).Item("Equilibre") = 99
                    If tableStats.Item(Rang).Item("ConditionPhysique") > 99 Then tableStats.Item(Rang).Item("ConditionPhysique") = 99
                    If tableStats.Item(Rang).Item("VitesseMaximum") > 99 Then tableStats.Item(Rang).Item("VitesseMaximum") = 99
                    If tableStats.Item(Rang).Item("Reaction") > 99 Then tableStats.Item(Rang).Item("Reaction") = 99
                    If tableStats.Item(Rang).Item("Agilite") > 99 Then tableStats.Item(Rang).Item("Agilite") = 99
                    If tableStats.Item(Rang).Item("PrDribble") > 99 Then tableStats.Item(Rang).Item("PrDribble") = 99
                    If tableStats.Item(Rang).Item("VtDribble") > 99 Then tableStats.Item(Rang).Item("VtDribble") = 99
                    If tableStats.Item(Rang).Item("PrPasseCourte") > 99 Then tableStats.Item(Rang).Item("PrPasseCourte") = 99
                    If tableStats.Item(Rang).Item("VtPasseCourte") > 99 Then tableStats.Item(Rang).Item("VtPasseCourte") = 99
                    If tableStats.Item(Rang).Item("PrPasseLongue") > 99 Then tableStats.Item(Rang).Item("PrPasseLongue") = 99
                    If tableStats.Item(Rang).Item("VtPasseLongue") > 99 Then tableStats.Item(Rang).Item("VtPasseLongue") = 99
                    If tableStats.Item(Rang).Item("PrecisionTir") > 99 Then tableStats.Item(Rang).Item("PrecisionTir") = 99
                    If tableStats.Item(Rang).Item("PuissanceTir") > 99 Then tableStats.Item(Rang).Item("PuissanceTir") = 99
                    If tableStats.Item(Rang).Item("PrecisionCF") > 99 Then tableStats.Item(Rang).Item("PrecisionCF") = 99
                    If tableStats.Item(Rang).Item("Effet") > 99 Then tableStats.Item(Rang).Item("Effet") = 99
                    If tableStats.Item(Rang).Item("Tete") > 99 Then tableStats.Item(Rang).Item("Tete") = 99
                    If tableStats.Item(Rang).Item("Detente") > 99 Then tableStats.Item(Rang).Item("Detente") = 99
                    If tableStats.Item(Rang).Item("Technique") > 99 Then tableStats.Item(Rang).Item("Technique") = 99
                    If tableStats.Item(Rang).Item("Mental") > 99 Then tableStats.Item(Rang).Item("Mental") = 99
                    If tableStats.Item(Rang).Item("TechniqueGardien") > 99 Then tableStats.Item(Rang).Item("TechniqueGardien") = 99
                    ' Once this last cap has run, no rating in the row is above 99. There is no
                    ' floor, so low ratings gain only their own small share: 5 at 10 percent
                    ' becomes 5.5.
                    If tableStats.Item(Rang).Item("Jeud'equipe") > 99 Then tableStats.Item(Rang).Item("Jeud'equipe") = 99
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    ' Increment moves the bar by one row. The reset before the Select put it at 0,
                    ' so each run counts from the start.
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 5 caps every rating at NUDStats.Value. With 70, a rating of 85 becomes 70 and a
            ' rating of 60 stays 60. This case has no floor and never raises a rating.
            Case 5
                ' Case 5 compares the stored cells with NUDStats.Value directly, so a fractional
                ' cell is compared as it is. With 70, a stored 70.5 is above the limit and is
                ' lowered to 70.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))
                    ' Only ratings strictly above NUDStats.Value are changed. A rating equal to it
                    ' is left as it is.
                    If tableStats.Item(Rang).Item("Attaque") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Attaque") = Me.NUDStats.Value
                    ' Example with 70: Defense 85 becomes 70, and Defense 70 and 60 stay as they
                    ' are. Running the case twice gives the same result as running it once.
                    If tableStats.Item(Rang).Item("Defense") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Defense") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Equilibre") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Equilibre") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("ConditionPhysique") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("ConditionPhysique") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VitesseMaximum") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VitesseMaximum") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Reaction") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Reaction") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Agilite") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Agilite") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrDribble") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrDribble") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtDribble") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtDribble") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrPasseCourte") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrPasseCourte") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtPasseCourte") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtPasseCourte") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrPasseLongue") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrPasseLongue") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtPasseLongue") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtPasseLongue") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrecisionTir") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrecisionTir") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PuissanceTir") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PuissanceTir") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrecisionCF") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrecisionCF") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Effet") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Effet") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Tete") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Tete") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Detente") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Detente") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Technique") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Technique") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Mental") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Mental") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("TechniqueGardien") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("TechniqueGardien") = Me.NUDStats.Value
                    ' After this line every rating of the row is at most NUDStats.Value.
                    If tableStats.Item(Rang).Item("Jeud'equipe") > (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Jeud'equipe") = Me.NUDStats.Value
                    ' As in every case, Maximum is the last row index and the bar moves once per
                    ' row.
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 6 floors every rating at NUDStats.Value. With 40, a rating of 25 becomes 40 and
            ' a rating of 60 stays 60. This case has no cap and never lowers a rating.
            Case 6
                ' Case 6 also compares the stored cells directly. With 40, a stored 39.5 is below
                ' the limit and is raised to 40.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))
                    ' Only ratings strictly below NUDStats.Value are raised. A rating equal to it
                    ' is left as it is.
                    If tableStats.Item(Rang).Item("Attaque") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Attaque") = Me.NUDStats.Value
                    ' Example with 40: Defense 25 becomes 40, and Defense 40 and 60 stay as they
                    ' are. As with case 5, a second run changes nothing more.
                    If tableStats.Item(Rang).Item("Defense") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Defense") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Equilibre") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Equilibre") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("ConditionPhysique") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("ConditionPhysique") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VitesseMaximum") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VitesseMaximum") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Reaction") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Reaction") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Agilite") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Agilite") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrDribble") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrDribble") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtDribble") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtDribble") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrPasseCourte") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrPasseCourte") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtPasseCourte") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtPasseCourte") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrPasseLongue") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrPasseLongue") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("VtPasseLongue") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("VtPasseLongue") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrecisionTir") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrecisionTir") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PuissanceTir") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PuissanceTir") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("PrecisionCF") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("PrecisionCF") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Effet") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Effet") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Tete") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Tete") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Detente") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Detente") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Technique") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Technique") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("Mental") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Mental") = Me.NUDStats.Value
                    If tableStats.Item(Rang).Item("TechniqueGardien") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("TechniqueGardien") = Me.NUDStats.Value
                    ' After this line every rating of the row is at least NUDStats.Value.
                    If tableStats.Item(Rang).Item("Jeud'equipe") < (Me.NUDStats.Value) Then tableStats.Item(Rang).Item("Jeud'equipe") = Me.NUDStats.Value
                    ' With an empty table the loop never runs, so the bar stays at the 0 it was
                    ' reset to and its Maximum is not touched.
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    Me.ToolStripProgressBar1.Increment(1)
                Next
            ' Case 7 changes only ratings that lie inside Min_Range to Max_Range, with both ends
            ' included. It pulls those ratings into Min_Value to Max_Value and leaves ratings
            ' outside the range as they are. With range 40 to 60 and limits 50 to 55: 45 becomes
            ' 50, 58 becomes 55, 52 stays 52 and 70 stays 70. NUDStats plays no part in this case.
            Case 7
                ' Case 7 reads the Value of four controls. NumericUpDown_Min_Range and
                ' NumericUpDown_Max_Range choose which ratings are touched, and
                ' NumericUpDown_Min_Value and NumericUpDown_Max_Value give the limits those
                ' ratings are pulled into. The range case of Methode_One_Ability_99 instead moves
                ' in-range values onto NUDStats.
                Dim MaximumProgress As Integer = tableStats.Count
                For Rang As Integer = 0 To (MaximumProgress - 1)
                    Finishing = CInt(tableStats.Item(Rang).Item("Attaque"))
                    BallControl = CInt(tableStats.Item(Rang).Item("Defense"))
                    TacticalPositioning = CInt(tableStats.Item(Rang).Item("Equilibre"))
                    HeadingAccuracy = CInt(tableStats.Item(Rang).Item("ConditionPhysique"))
                    Sprint = CInt(tableStats.Item(Rang).Item("VitesseMaximum"))
                    ReactionTime = CInt(tableStats.Item(Rang).Item("Reaction"))
                    Acceleration = CInt(tableStats.Item(Rang).Item("Agilite"))
                    TacticalMentality = CInt(tableStats.Item(Rang).Item("PrDribble"))
                    SpeedDribblingCourse = CInt(tableStats.Item(Rang).Item("VtDribble"))
                    TacticalClearing = CInt(tableStats.Item(Rang).Item("PrPasseCourte"))
                    SpeedShortPass = CInt(tableStats.Item(Rang).Item("VtPasseCourte"))
                    TacticalDribbling = CInt(tableStats.Item(Rang).Item("PrPasseLongue"))
                    SpeedLongPass = CInt(tableStats.Item(Rang).Item("VtPasseLongue"))
                    TacticalDribbleAccuracy = CInt(tableStats.Item(Rang).Item("PrecisionTir"))
                    Dribbling = CInt(tableStats.Item(Rang).Item("PuissanceTir"))
                    TacticalReturnPass = CInt(tableStats.Item(Rang).Item("PrecisionCF"))
                    Topspin = CInt(tableStats.Item(Rang).Item("Effet"))
                    Heading = CInt(tableStats.Item(Rang).Item("Tete"))
                    Balance = CInt(tableStats.Item(Rang).Item("Detente"))
                    ShortPassing = CInt(tableStats.Item(Rang).Item("Technique"))
                    TacticalDribbleSpeed = CInt(tableStats.Item(Rang).Item("Mental"))
                    Stamina = CInt(tableStats.Item(Rang).Item("TechniqueGardien"))
                    TacticalOffTheBall = CInt(tableStats.Item(Rang).Item("Jeud'equipe"))
                    ' A Case of the form "a To b" matches nothing when a is greater than b. So a
                    ' Min_Range above Max_Range leaves every rating unchanged. Both range bounds
                    ' are read again for every cell, not once per run.
                    Select Case tableStats.Item(Rang).Item("Attaque")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            ' The min check runs first and the max check then tests the updated
                            ' cell, not the value before it. If Min_Value is above Max_Value, an
                            ' in-range rating below Min_Value is first raised to Min_Value and
                            ' then lowered to Max_Value, so Max_Value wins. A Min_Value at or
                            ' below Min_Range never acts, because no rating inside the range is
                            ' below it: with range 40 to 60 and Min_Value 30, only the Max_Value
                            ' limit has any effect.
                            If tableStats.Item(Rang).Item("Attaque") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Attaque") = Me.NumericUpDown_Min_Value.Value
                            ' With Min_Value and Max_Value both 50, every rating inside the range
                            ' ends at 50: the first test raises those below 50, and the second
                            ' lowers those above it.
                            If tableStats.Item(Rang).Item("Attaque") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Attaque") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' Each column is tested against the range by its own stored value, so the
                    ' result for Attaque has no bearing on Defense. A limit can move a rating
                    ' outside the range. With range 40 to 60 and Max_Value 30, a rating of 50
                    ' becomes 30. Each cell is tested once per run, so it is not pulled back.
                    Select Case tableStats.Item(Rang).Item("Defense")
                        ' The range test uses the stored cell with no CInt, so a fractional rating
                        ' is compared as it is. With range 40 to 60, a stored 60.5 is outside the
                        ' range and stays 60.5.
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Defense") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Defense") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Defense") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Defense") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Equilibre")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Equilibre") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Equilibre") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Equilibre") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Equilibre") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' A rating that lies exactly on Min_Range or Max_Range counts as inside. With
                    ' range 40 to 60, a ConditionPhysique of 60 is tested against the limits, and
                    ' one of 61 is not.
                    Select Case tableStats.Item(Rang).Item("ConditionPhysique")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("ConditionPhysique") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("ConditionPhysique") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("ConditionPhysique") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("ConditionPhysique") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("VitesseMaximum")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("VitesseMaximum") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("VitesseMaximum") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("VitesseMaximum") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("VitesseMaximum") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Reaction")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Reaction") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Reaction") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Reaction") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Reaction") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' Example with range 1 to 99 and limits 30 to 80: Agilite 20 becomes 30,
                    ' Agilite 90 becomes 80, and Agilite 55 stays 55. With that range the case
                    ' acts as a floor and a cap together.
                    Select Case tableStats.Item(Rang).Item("Agilite")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Agilite") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Agilite") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Agilite") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Agilite") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PrDribble")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PrDribble") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PrDribble") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PrDribble") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PrDribble") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("VtDribble")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("VtDribble") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("VtDribble") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("VtDribble") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("VtDribble") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PrPasseCourte")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PrPasseCourte") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PrPasseCourte") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PrPasseCourte") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PrPasseCourte") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("VtPasseCourte")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("VtPasseCourte") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("VtPasseCourte") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("VtPasseCourte") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("VtPasseCourte") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PrPasseLongue")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PrPasseLongue") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PrPasseLongue") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PrPasseLongue") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PrPasseLongue") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' When both limits lie inside the range, a second run changes nothing. Every
                    ' rating moved by the first run already sits between the limits, and ratings
                    ' outside the range were left alone.
                    Select Case tableStats.Item(Rang).Item("VtPasseLongue")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("VtPasseLongue") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("VtPasseLongue") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("VtPasseLongue") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("VtPasseLongue") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PrecisionTir")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PrecisionTir") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PrecisionTir") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PrecisionTir") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PrecisionTir") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PuissanceTir")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PuissanceTir") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PuissanceTir") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PuissanceTir") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PuissanceTir") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("PrecisionCF")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("PrecisionCF") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("PrecisionCF") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("PrecisionCF") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("PrecisionCF") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Effet")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Effet") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Effet") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Effet") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Effet") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Tete")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Tete") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Tete") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Tete") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Tete") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Detente")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Detente") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Detente") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Detente") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Detente") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Technique")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Technique") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Technique") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Technique") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Technique") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    Select Case tableStats.Item(Rang).Item("Mental")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Mental") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Mental") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Mental") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Mental") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' If the range is wider than the limits on both sides, values near the ends of
                    ' the range collapse onto the limits. Range 20 to 80 with limits 40 to 60
                    ' turns a TechniqueGardien of 25 into 40 and one of 75 into 60, while 10 and
                    ' 90 stay as they are.
                    Select Case tableStats.Item(Rang).Item("TechniqueGardien")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("TechniqueGardien") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("TechniqueGardien") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("TechniqueGardien") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("TechniqueGardien") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' Jeud'equipe is the last of the 23 columns tested. A rating column added to
                    ' this method needs its own Select Case block here, like the ones above, or
                    ' case 7 leaves it unchanged.
                    Select Case tableStats.Item(Rang).Item("Jeud'equipe")
                        Case NumericUpDown_Min_Range.Value To NumericUpDown_Max_Range.Value
                            If tableStats.Item(Rang).Item("Jeud'equipe") < Me.NumericUpDown_Min_Value.Value Then tableStats.Item(Rang).Item("Jeud'equipe") = Me.NumericUpDown_Min_Value.Value
                            If tableStats.Item(Rang).Item("Jeud'equipe") > Me.NumericUpDown_Max_Value.Value Then tableStats.Item(Rang).Item("Jeud'equipe") = Me.NumericUpDown_Max_Value.Value
                    End Select
                    ' As in the other cases, Maximum is set inside the loop so that an empty table
                    ' never sets it to -1.
                    Me.ToolStripProgressBar1.Maximum = (MaximumProgress - 1)
                    ' With a single row, Maximum is 0 and the bar was reset to 0, so Increment
                    ' cannot move it; the bar already equals Maximum when the run ends.
                    Me.ToolStripProgressBar1.Increment(1)

                Next
        End Select

    End Sub


End Class
