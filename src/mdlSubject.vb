' Holds public constants for one subject code with its Japanese and English names, plus five
' single-letter detail codes, each paired with a Japanese name.
Option Strict On
Option Explicit On

Public Module mdlSubject
    '問題コード 科目
    Public Const pb_csSubjectCode As String = "Y2"
    Public Const pb_csSubjectNameJP As String = "物理／地学／理科総合A・B"
    Public Const pb_csSubjectNameEN As String = "Science2"
    '問題細目コード
    Public Const pb_csSubjectCode1 As String = "P"
    Public Const pb_csSubjectNameJP1 As String = "物理"
    Public Const pb_csSubjectCode2 As String = "C"
    Public Const pb_csSubjectNameJP2 As String = "化学"
    Public Const pb_csSubjectCode3 As String = "B"
    Public Const pb_csSubjectNameJP3 As String = "生物"
    Public Const pb_csSubjectCode4 As String = "T"
    Public Const pb_csSubjectNameJP4 As String = "地学"
    Public Const pb_csSubjectCode5 As String = "X"
    Public Const pb_csSubjectNameJP5 As String = "理科総合"

End Module
