Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Threading
Imports VB = Microsoft.VisualBasic
Imports NetSpell.SpellChecker

Partial Public Class SimpleTTS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one modal message for the run-time error currently held in Err, then clears Err and
    ''' calls freeMem. Call it from the failing routine's error handler before any Resume or On
    ''' Error statement runs, since those reset Err. If Err is already cleared, the number is 0 and
    ''' the message falls through to the unknown-error branch with an empty description. subroutine
    ''' is printed exactly as passed, and an empty string just leaves a blank line in the message.
    ''' </summary>
    Sub ErrorHandling(ByVal subroutine As String)

        ' Copy of Err.Number taken once, so every branch below tests the same value. Err itself is
        ' only cleared inside the branch that matches.
        Dim errorNum As Integer
        ' Fixed English label for the matched code. It is shown above the routine name and
        ' Err.Description, so it adds a category without replacing the runtime's own description.
        Dim errorText As String

        ' ** To get the error number (and error type)
        errorNum = Err.Number
        ' The codes are tested in ascending order, but each value appears only once, so the order
        ' of the branches does not change the result. Every branch runs the same three steps: show
        ' the message, Err.Clear, freeMem. A new code needs its own ElseIf with all three steps,
        ' keeping the same order.
        If errorNum = 3 Then
            ' Only this label differs between two failures of code 3; the third and fifth lines
            ' come from the subroutine argument and from Err, so callers are told apart solely by
            ' the name they pass in.
            errorText = "Return without GoSub"
            ' The message has five lines: the label, a blank line, the routine name, a blank line,
            ' then the description. vbCr alone serves as the line break. For code 11 from a
            ' routine passed as "Speak" it shows "Division by zero", "", "Speak", "", then
            ' Err.Description. MsgBoxRtlReading sets right-to-left reading order, and the caption
            ' is always "Attention". MsgBox is modal, so the clear and freeMem steps wait until
            ' the user dismisses it.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            ' Err.Description is read by the MsgBox call above, so Clear must stay after it.
            ' Clearing first would show an empty description. After this line Err.Number is 0, so
            ' the caller sees no pending error once this routine returns.
            Err.Clear()
            ' freeMem runs for every code, not only the memory-related ones such as 7, 14, 28 and
            ' 31001. It runs after Err.Clear, so it starts with Err empty.
            freeMem()
        ElseIf errorNum = 5 Then
            ' The test reads errorNum, which was copied before any MsgBox, so nothing done later
            ' in this branch can move execution to another one; in .NET, Err.Number reports 5 for
            ' an ArgumentException.
            errorText = "Invalid procedure call"
            ' The & operator treats a subroutine of Nothing as an empty string, so passing Nothing
            ' gives the same blank third line as passing "" and the concatenation does not fail.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            ' Err.Clear empties Err.Description and Err.Source as well as Err.Number, so nothing
            ' from this error is left for the caller to read after ErrorHandling returns.
            Err.Clear()
            ' freeMem receives no argument, so it cannot tell code 5 from any other code; whatever
            ' it does is the same in every branch.
            freeMem()
        ElseIf errorNum = 6 Then
            ' Err.Number reports 6 for an OverflowException, for example when CByte is given a
            ' variable holding 300, a value that does not fit in a Byte.
            errorText = "Overflow"
            ' MsgBoxRtlReading carries no button or icon flag, so the box shows a single OK button
            ' and no icon; the returned MsgBoxResult is discarded because that button is the only
            ' choice.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            ' Err.Clear does not touch errorNum, which still holds 6 after this line, but nothing
            ' below reads errorNum again before the routine returns.
            Err.Clear()
            ' ErrorHandling sets no error handler of its own, so an exception thrown inside
            ' freeMem is not caught here and goes back to the routine that called ErrorHandling.
            freeMem()
        ElseIf errorNum = 7 Then
            ' Code 7 here and code 31001 further down both show "Out of memory". The listed
            ' branches never show the number, so the user can only tell these two apart by
            ' Err.Description.
            errorText = "Out of memory"
            ' Worked trace: code 7 from a routine passed as "Speak" shows "Out of memory", a blank
            ' line, "Speak", a blank line and Err.Description; Err.Number reports 7 for an
            ' OutOfMemoryException.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 9 Then
            ' Err.Number reports 9 for an IndexOutOfRangeException, so reading a(5) from an array
            ' declared as a(4), whose last index is 4, ends up in this branch.
            errorText = "Subscript out of range"
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 10 Then
            errorText = "This array is fixed or temporarily locked"
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 11 Then
            ' Err.Number reports 11 for a DivideByZeroException, which integer division with \ or
            ' Mod by zero raises; the / operator on Double operands returns Infinity instead and
            ' never reaches this branch.
            errorText = "Division by zero"
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 13 Then
            ' Err.Number reports 13 for an InvalidCastException, such as CInt("abc"), where a
            ' non-numeric string cannot be converted to Integer.
            errorText = "Type mismatch"
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 14 Then
            ' From here on most labels end with a space. It falls just before the line break, so
            ' the visible message is unchanged.
            errorText = "Out of string space "
            ' errorText is a local assigned fresh on every call, so no label or text from an
            ' earlier call of ErrorHandling can leak into this message.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 16 Then
            ' errorText is never read before assignment: each branch, the Else included, sets it
            ' first, so it is never Nothing when the message is built.
            errorText = "Expression too complex "
            ' The same concatenation is repeated in every listed branch, so a layout change, such
            ' as adding Err.Number, keeps all messages alike only if it is made in each copy.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 17 Then
            errorText = "Can't perform requested operation "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 18 Then
            ' Code 18 is handled like every other code: the dialog, the clear and freeMem, with no
            ' branch that asks the user whether to go on.
            errorText = "User interrupt occurred "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 20 Then
            errorText = "Resume without error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 28 Then
            errorText = "Out of stack space "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 35 Then
            errorText = "Sub, Function, or Property not defined "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 47 Then
            ' Codes 47, 48 and 49 all concern DLLs; the message names no library itself, so only
            ' Err.Description, if it carries one, says which DLL was involved.
            errorText = "Too many DLL application clients "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 48 Then
            ' Code 48 and code 298 further down both describe a DLL that failed to load, but their
            ' labels differ, so the user can still tell which of the two was raised.
            errorText = "Error in loading DLL "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 49 Then
            errorText = "Bad DLL calling convention "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 51 Then
            errorText = "Internal error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 52 Then
            ' Code 52 refers to a file number or name; the box prints neither, only the label, the
            ' routine name and the description.
            errorText = "Bad file name or number "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 53 Then
            ' Err.Number reports 53 for a FileNotFoundException, so opening a missing file with
            ' FileOpen or a FileStream in the failing routine reaches this branch.
            errorText = "File not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 54 Then
            errorText = "Bad file mode "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 55 Then
            errorText = "File already open "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 57 Then
            ' Err.Number reports 57 for an IOException with no more specific mapping, so many
            ' stream and device failures that are not listed elsewhere arrive here.
            errorText = "Device I/O error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 58 Then
            errorText = "File already exists "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 59 Then
            ' Codes 59 and 63 concern record length and record number in random-access files; the
            ' message shows neither the record number nor the file, only the fixed label.
            errorText = "Bad record length "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 61 Then
            errorText = "Disk full "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 62 Then
            ' Err.Number reports 62 for an EndOfStreamException, for example a LineInput call made
            ' after the last line of a file has been read.
            errorText = "Input past end of file "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 63 Then
            errorText = "Bad record number "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 67 Then
            ' ErrorHandling itself closes no files for code 67; whatever freeMem does is the only
            ' step after the clear.
            errorText = "Too many files "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 68 Then
            ' Codes 68 and 71 describe drives or devices that are not available; they go through
            ' the same three steps as programming errors, so a missing drive is reported exactly
            ' like a bug.
            errorText = "Device unavailable "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 70 Then
            ' This is the only label that adds advice for the user; the others name the error
            ' category alone.
            errorText = "Permission denied, contact your system administrator... "
            ' Traced for code 70 from a routine passed as "Save": the advice label, a blank line,
            ' "Save", a blank line, then the description, so the advice is read before the routine
            ' name.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 71 Then
            errorText = "Disk not ready "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 74 Then
            ' Code 74 concerns a rename whose old and new paths are on different drives; the box
            ' shows neither path.
            errorText = "Can't rename with different drive "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 75 Then
            errorText = "Path/File access error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 76 Then
            ' Err.Number reports 76 for a DirectoryNotFoundException, for example writing a file
            ' into a folder that does not exist.
            errorText = "Path not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 91 Then
            ' Err.Number reports 91 for a NullReferenceException, so calling a member on a
            ' variable that is still Nothing leads here.
            errorText = "Object variable or With block variable not set "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 92 Then
            ' Codes 92 and 20 concern statements run out of their expected order; they share the
            ' layout and cleanup of every other code.
            errorText = "For loop not initialized "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 93 Then
            errorText = "Invalid pattern string "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 94 Then
            errorText = "Invalid use of Null "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 97 Then
            errorText = "Can't call Friend procedure on an object that is not an instance of the defining class "
            ' The labels for codes 97, 98 and 484 are long enough that the box may wrap them;
            ' wrapping changes only the layout, not the text passed to MsgBox.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 98 Then
            errorText = "A property or method call cannot include a reference to a private object, either as an argument or as a return value "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 298 Then
            errorText = "System DLL could not be loaded "
            ' Any listed number can be sent here on purpose with Err.Raise: Err.Raise(298)
            ' followed by ErrorHandling("Init") shows this label, a blank line, "Init", a blank
            ' line and the description.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 320 Then
            errorText = "Can't use character device names in specified file names "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 321 Then
            errorText = "Invalid file format "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 322 Then
            ' Codes 322 and 735 both concern temporary files; their labels differ, so the user can
            ' tell which of the two was raised.
            errorText = "Can't create necessary temporary file "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 325 Then
            errorText = "Invalid format in resource file "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 327 Then
            errorText = "Data value named not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 328 Then
            errorText = "Illegal parameter; Can't write arrays "
            ' The labels for codes 328 and 400 join two clauses with a semicolon inside errorText;
            ' with no vbCr in the label they still fill only the first line of the message.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 335 Then
            errorText = "Could not access system registry "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 336 Then
            ' This label ends with two spaces rather than one; both sit before the line break and
            ' do not show in the box.
            errorText = "Component not correctly registered  "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 337 Then
            errorText = "Component not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 338 Then
            ' Codes 336, 337 and 338 concern a component that is unregistered, absent or failing;
            ' the box names no component, so the routine name is the only pointer to which one.
            errorText = "Component did not run correctly "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 360 Then
            errorText = "Object already loaded "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 361 Then
            errorText = "Can't load or unload this object "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 363 Then
            errorText = "Control specified not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 364 Then
            errorText = "Object was unloaded "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 365 Then
            ' Codes 360 to 365 concern loading and unloading objects; each gets its own label, but
            ' the cleanup that follows is the same freeMem call as in every other branch.
            errorText = "Unable to unload within this context "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 368 Then
            errorText = "The specified file is out of date. This program requires a later version "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 371 Then
            errorText = "The specified object can't be used as an owner form for Show "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 380 Then
            ' Codes 380 to 394 concern property access; the message shows no property name, so the
            ' routine name on the third line is the only sign of where the bad value or call was.
            errorText = "Invalid property value "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 381 Then
            errorText = "Invalid property-array index "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 382 Then
            errorText = "Property Set Can't be executed at run time "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 383 Then
            ' Codes 382 and 383 cover Property Set, while 393 and 394 cover Property Get; the
            ' labels keep the two directions apart.
            errorText = "Property Set Can't be used with a read-only property "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 385 Then
            errorText = "Need property-array index "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 387 Then
            errorText = "Property Set not permitted "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 393 Then
            errorText = "Property Get Can't be executed at run time "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 394 Then
            errorText = "Property Get Can't be executed on write-only property "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 400 Then
            errorText = "Form already displayed; Can't show modally "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 402 Then
            errorText = "Code must close topmost modal form first "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 419 Then
            errorText = "Permission to use object denied "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 422 Then
            errorText = "Property not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 423 Then
            errorText = "Property or method not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 424 Then
            ' Code 424 and code 91 both concern a missing object but are separate numbers with
            ' separate labels, so each reaches only its own branch.
            errorText = "Object required "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 425 Then
            errorText = "Invalid object use "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 429 Then
            ' CreateObject raises 429 when it cannot create the requested class, so a COM
            ' component that fails to start reaches this branch.
            errorText = "Component can't create object or return reference to this object "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 430 Then
            errorText = "Class doesncurrError't support Automation "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 432 Then
            errorText = "File name or class name not found during Automation operation "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 438 Then
            ' Err.Number reports 438 for a MissingMemberException; with Option Strict Off, a
            ' late-bound call to a member that an Object value does not have fails this way at run
            ' time.
            errorText = "Object doesn't support this property or method "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 440 Then
            ' Code 440 is the general automation error; the label adds no detail, so
            ' Err.Description on the fifth line carries whatever the component reported.
            errorText = "Automation error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 442 Then
            errorText = "Connection to type library or object library for remote process has been lost "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 443 Then
            errorText = "Automation object doesn't have a default value "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 445 Then
            errorText = "Object doesn't support this action "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 446 Then
            errorText = "Object doesn't support named arguments "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 447 Then
            ' Code 447 concerns locale settings; the label does not name the locale, so
            ' Err.Description carries any detail.
            errorText = "Object doesn't support current locale setting "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 448 Then
            errorText = "Named argument not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 449 Then
            errorText = "Argument not optional or invalid property assignment "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 450 Then
            errorText = "Wrong number of arguments or invalid property assignment "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 451 Then
            errorText = "Object not a collection "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 452 Then
            errorText = "Invalid ordinal "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 453 Then
            errorText = "Specified not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 454 Then
            errorText = "Code resource not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 455 Then
            errorText = "Code resource lock error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 457 Then
            errorText = "This key is already associated with an element of this collection "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 458 Then
            errorText = "Variable uses a type not supported in TTS++ "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 459 Then
            errorText = "This component doesn't support the set of events "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 460 Then
            errorText = "Invalid Clipboard format "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 461 Then
            errorText = "Method or data member not found "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 462 Then
            ' Codes 462 and 463 concern a remote server or a class not registered on this machine;
            ' the box names neither the server nor the class.
            errorText = "The remote server machine does not exist or is unavailable "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 463 Then
            errorText = "Class not registered on local machine "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 480 Then
            errorText = "Can't create AutoRedraw image "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 481 Then
            ' Codes 481 and 485 concern pictures; the label names no file, so the routine name is
            ' the only hint of where the picture was being loaded.
            errorText = "Invalid picture "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 482 Then
            ' Codes 482 to 486 form the printer group; the box names no printer, so the routine
            ' name and the runtime description are all the user has to go on.
            errorText = "Printer error "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 483 Then
            errorText = "Printer driver does not support specified property "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 484 Then
            errorText = "Problem getting printer information from the system. Make sure the printer is set up correctly "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 485 Then
            errorText = "Invalid picture type "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 486 Then
            errorText = "Can't print form image to this type of printer "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 520 Then
            errorText = "Can't empty Clipboard "
            ' Codes 460, 520 and 521 concern the Clipboard; ErrorHandling makes no retry of the
            ' operation, it only reports the code and clears Err.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 521 Then
            errorText = "Can't open Clipboard "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 735 Then
            errorText = "Can't save file to TEMP directory "
            ' Code 735 concerns writing to the TEMP folder; the label is fixed text and does not
            ' include the path that failed.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 744 Then
            errorText = "Search text not found "
            ' Code 744 and code 746 concern a search and a replace; the box does not show the text
            ' that was searched for or the replacement.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 746 Then
            errorText = "Replacements too long "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31001 Then
            ' Codes above 31000 go through the same three steps as the low codes, with no separate
            ' handling.
            errorText = "Out of memory "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31004 Then
            ' Codes 31004, 31018, 31027 and 31032 concern an object that is missing, unset,
            ' inactive or not created; the label alone separates them in the message.
            errorText = "No object "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31018 Then
            errorText = "Class is not set "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31027 Then
            errorText = "Unable to activate object "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31032 Then
            errorText = "Unable to create embedded object "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31036 Then
            errorText = "Error saving to file "
            ' Codes 31036 and 31037 pair saving with loading; only the label tells the user which
            ' direction failed.
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            Err.Clear()
            freeMem()
        ElseIf errorNum = 31037 Then
            errorText = "Error loading from file "
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            ' 31037 is the last listed value, so it is compared with every earlier value in the
            ' chain, one integer test per branch, before it matches.
            Err.Clear()
            ' Any value not listed, such as 8, 12 or a negative number, skips every ElseIf above
            ' and falls through to the Else branch that follows.
            freeMem()
        Else
            ' Unlike the listed codes, this message includes Err.Number, so an unlisted code can
            ' still be identified. It uses single line breaks, with no blank lines. For number
            ' 5000 with description "X" it shows four lines: the label, the routine name, "5000"
            ' and "X".
            errorText = "TTS++. Unknown runtime error "
            ' Err.Number is read again here rather than errorNum; both hold the same value because
            ' Err has not been cleared yet, and & turns the Integer into its decimal text. Traced
            ' for number 12 with description "X": the label, a blank line, the routine name, "12"
            ' and "X".
            MsgBox(errorText & vbCr & vbCr & subroutine & vbCr & Err.Number _
                   & vbCr & Err.Description, MsgBoxStyle.MsgBoxRtlReading, "Attention")
            ' Same order as the listed branches: show the message first, then Clear, then freeMem.
            Err.Clear()
            ' ErrorHandling itself returns nothing and sets no field, so the caller cannot learn
            ' from it which branch ran or whether the code was listed.
            freeMem()
        End If
    End Sub

End Class
