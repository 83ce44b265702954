''' <summary>
''' Serialized values are these numbers, so keep them fixed. Unknown = 0 is what an unset field
''' holds.
''' </summary>
<Serializable()> _
Public Enum PuzzleStatus

    ''' <summary>
    ''' Unknown puzzle status
    ''' </summary>
    Unknown = 0

    ''' <summary>
    ''' Puzzle is in progress
    ''' </summary>
    InProgress = 1

    ''' <summary>
    ''' Puzzle is solved
    ''' </summary>
    Solved = 2

    ''' <summary>
    ''' Puzzle cannot be solved
    ''' </summary>
    CannotBeSolved = 3

End Enum

''' <summary>
''' An unset field reads as Easy (0), not Invalid. Invalid sits after VeryHard.
''' </summary>
<Serializable()> _
Public Enum PuzzleDifficulty

    ''' <summary>
    ''' Easy
    ''' </summary>
    Easy = 0

    ''' <summary>
    ''' Medium
    ''' </summary>
    Medium = 1

    ''' <summary>
    ''' Hard
    ''' </summary>
    Hard = 2

    ''' <summary>
    ''' Very hard
    ''' </summary>
    VeryHard = 3

    ''' <summary>
    ''' Invalid difficulty
    ''' </summary>
    Invalid = 4

End Enum
