Option Strict On
Option Explicit On

Public Class SubjectTests
    <Fact>
    Public Sub SubjectCodeAndNames()
        ' Uses the same interpolation as the first line of Main, so changing that layout or any of
        ' the three values breaks this test.
        Assert.Equal("Y2 物理／地学／理科総合A・B Science2", $"{pb_csSubjectCode} {pb_csSubjectNameJP} {pb_csSubjectNameEN}")
    End Sub

    <Fact>
    Public Sub SubSubjectCodesPairWithNames()
        ' Unlike Main, each code is joined directly to its name and the pairs are separated by
        ' spaces, so every code precedes its name, for example P before 物理.
        Assert.Equal("P物理 C化学 B生物 T地学 X理科総合",
            $"{pb_csSubjectCode1}{pb_csSubjectNameJP1} {pb_csSubjectCode2}{pb_csSubjectNameJP2} {pb_csSubjectCode3}{pb_csSubjectNameJP3} {pb_csSubjectCode4}{pb_csSubjectNameJP4} {pb_csSubjectCode5}{pb_csSubjectNameJP5}")
    End Sub
End Class
