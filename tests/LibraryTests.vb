Imports System.IO
Imports System.Web.UI
Imports RG.MeallerLibrary
Imports RG.TorleLio

''' <summary>
''' The libraries' public calls, as the program makes them.
''' </summary>
Public Class LibraryTests

    <Fact>
    Public Sub EachTranslatorIdReachesItsOwnTable()
        ' Walks every value of the MealSahipleri enum. Values of 0 and below are skipped, because
        ' they have no owner.
        For Each id As Integer In [Enum].GetValues(GetType(Mealler.MealSahipleri))
            If id > 0 Then
                Assert.False(String.IsNullOrEmpty(Mealler.GetMealOwner(id)), "owner of " & id)
                Dim first As String = Mealler.GetMealStr(id, 1, 1)
                ' Two booleans are compared, so ids 1 to 5 must return text for verse 1.1 and
                ' every higher id in the enum must return Nothing. For example, id 4 must give
                ' text and id 6 must not.
                Assert.True((id <= 5) = (first IsNot Nothing), "table of " & id)
            End If
        Next
        ' Each translator is pinned to its own wording of the same verse. A table swapped between
        ' ids would still return text, but it fails here.
        Assert.Equal("Hesap gününün sahibidir.", Mealler.GetMealStr(Mealler.MealSahipleri.imam_iskender_ali, 1, 4))
        Assert.Equal("Din gününün sahibidir.", Mealler.GetMealStr(Mealler.MealSahipleri.diyanet, 1, 4))
        Assert.Equal("Ceza gününün sahibi.", Mealler.GetMealStr(Mealler.MealSahipleri.abdulbaki_golpinarli, 1, 4))
        Assert.Equal("Hesap gününün Mâlikidir.", Mealler.GetMealStr(Mealler.MealSahipleri.adem_ugur, 1, 4))
        Assert.Equal("Din gününün hükümdarıdır.", Mealler.GetMealStr(Mealler.MealSahipleri.ahmed_hulusi, 1, 4))
        Assert.Equal("Bize dosdoğru yolu göster.", Mealler.GetMealStr(Mealler.MealSahipleri.ahmet_davudoglu, 1, 6))
        Assert.Equal("Bizi o doğru yola ulaştır.", Mealler.GetMealStr(Mealler.MealSahipleri.ali_arslan, 1, 6))
        Assert.Equal("Adem Uğur", Mealler.GetMealOwner(4))
    End Sub

    <Fact>
    Public Sub IdsOver200ReadTheSharedTable()
        ' Id 201 must reach a table that holds text for verse 1.2.
        Assert.Equal("Bütün övgüler âlemlerin Rabbi Allah'a aittir.", Mealler.GetMealStr(201, 1, 2))
        ' Get2MealStr must agree with GetMealStr for the same id and verse.
        Assert.Equal(Mealler.GetMealStr(201, 1, 1), Mealler.Get2MealStr(201, 1, 1))
        ' Id 202 gives Nothing, so an id above 200 does not by itself ensure text.
        Assert.Null(Mealler.GetMealStr(202, 1, 1))
    End Sub

    <Fact>
    Public Sub IdsWithoutATableReadNothing()
        ' A valid table is loaded first. The loop then shows that an id without a table returns
        ' Nothing, rather than text from the table loaded last.
        Mealler.GetMealStr(1, 1, 4)
        For Each id As Integer In {-1, 0, 32, 100, 118, 200}
            Assert.Null(Mealler.GetMealStr(id, 1, 4))
        Next
    End Sub

    <Fact>
    Public Sub CallersAtOnceEachReadTheirOwnTable()
        Dim words() As String = {Sozluk.GetKeyStr(1, 1, 1), Sozluk.GetKeyStr(112, 1, 1)}
        Dim verses() As String = {Mealler.GetMealStr(2, 1, 4), Mealler.GetMealStr(3, 1, 4)}
        Dim wrong As Integer = 0
        ' The 200000 iterations alternate k between 0 and 1. Concurrent calls therefore mix
        ' chapter 1 with chapter 112, and translator 2 with translator 3. Any answer read from the
        ' other table counts as wrong.
        Threading.Tasks.Parallel.For(0, 200000, Sub(i)
                                                   Dim k As Integer = i Mod 2
                                                   If Sozluk.GetKeyStr(If(k = 0, 1, 112), 1, 1) <> words(k) OrElse Mealler.GetMealStr(2 + k, 1, 4) <> verses(k) Then
                                                       ' Interlocked keeps the count exact while many
                                                       ' threads add to it.
                                                       Threading.Interlocked.Increment(wrong)
                                                   End If
                                               End Sub)
        Assert.Equal(0, wrong)
    End Sub

    <Fact>
    Public Sub GlossaryCountsWordsAndMeanings()
        Assert.Equal(4, Sozluk.AyetinKacKelimesiVar(112, 1))
        Assert.Equal("أَحَدٌ", Sozluk.GetKeyStr(112, 1, 4))
        Assert.Equal("de ki", Sozluk.GetKeyDesc(112, 1, 1))
        ' An order of -1 makes GetKeyDesc return the count string "4". This happens because
        ' GetSozlukStr checks orderNo before getDesc.
        Assert.Equal("4", Sozluk.GetKeyDesc(112, 1, -1))
        For sNo As Integer = 2 To 114
            ' Among chapters 2 to 114, only 112 may report words for verse 1. Every other chapter
            ' must read 0.
            Assert.Equal(If(sNo = 112, 4, 0), Sozluk.AyetinKacKelimesiVar(sNo, 1))
        Next
    End Sub

    <Fact>
    Public Sub HtmlTextWriterTableIsWrittenEvenWithoutWords()
        Dim sw As New StringWriter
        Sozluk.AyetinTumMKelimeleriHTMLTable(New HtmlTextWriter(sw), 1, 3)
        ' Verse 1.3 has no words, yet both table tags are still written, each followed by the
        ' writer's NewLine.
        Assert.Equal("<table width=100% align=center>" & sw.NewLine & "</table>" & sw.NewLine, sw.ToString)

        sw = New StringWriter
        Sozluk.AyetinTumMKelimeleriHTMLTable(New HtmlTextWriter(sw), 1, 2)
        Assert.Contains("<tr valign=top><td align=right width=5%><b>1.</b></td><td width=30%><b>الْحَمْدُ</b></td><td>: övgü, hamd</td></tr>", sw.ToString)
        ' Splitting on "<tr " gives one more piece than there are rows, so subtracting one counts
        ' the 4 rows of verse 1.2.
        Assert.Equal(4, sw.ToString.Split({"<tr "}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub StringWriterTableBandsOddRowsAndSkipsVersesWithoutWords()
        Dim sw As New StringWriter
        Sozluk.AyetinTumMKelimeleriHTMLTableSW(sw, 1, 3)
        Assert.Equal("", sw.ToString)

        ' The same writer is reused. Because nothing was written for 1.3, its text holds only the
        ' table for 112.1.
        Sozluk.AyetinTumMKelimeleriHTMLTableSW(sw, 112, 1)
        Dim rows() As String = sw.ToString.Split({sw.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' There are 6 lines: the opening table tag, four rows and the closing tag.
        Assert.Equal(6, rows.Length)
        ' Row 1 is odd and so carries the shaded background, while row 2 on the next line is even
        ' and plain.
        Assert.StartsWith("<tr valign=top bgcolor=#E8E8E0><td align=right width=5%><b>1.</b></td><td>قُلْ</td>", rows(1))
        Assert.StartsWith("<tr valign=top><td align=right width=5%><b>2.</b></td><td>هُوَ</td>", rows(2))
        Assert.Equal("</table>", rows(5))
    End Sub
End Class
