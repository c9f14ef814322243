''' <summary>
''' Serializable application record; its four string fields are fixed at 50, 10, 150 and 100
''' characters for Visual Basic file I/O.
''' </summary>
<Serializable()>
Public Structure ApplicationRecord
    <VBFixedString(50)>
    Public AppName As String

    <VBFixedString(10)>
    Public Version As String

    <VBFixedString(150)>
    Public Description As String

    <VBFixedString(100)>
    Public FileName As String
End Structure
