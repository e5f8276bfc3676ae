Option Strict On
Option Explicit On

Module Program
    Sub Main()
        ' Prints the top-level subject as code, Japanese name and English name separated by single
        ' spaces, the same layout the first test asserts.
        Console.WriteLine($"{pb_csSubjectCode} {pb_csSubjectNameJP} {pb_csSubjectNameEN}")
        ' The five numbered subjects have no English name here, so each line prints only code then
        ' Japanese name, in order one to five.
        Console.WriteLine($"{pb_csSubjectCode1} {pb_csSubjectNameJP1}")
        Console.WriteLine($"{pb_csSubjectCode2} {pb_csSubjectNameJP2}")
        Console.WriteLine($"{pb_csSubjectCode3} {pb_csSubjectNameJP3}")
        Console.WriteLine($"{pb_csSubjectCode4} {pb_csSubjectNameJP4}")
        Console.WriteLine($"{pb_csSubjectCode5} {pb_csSubjectNameJP5}")
    End Sub
End Module
