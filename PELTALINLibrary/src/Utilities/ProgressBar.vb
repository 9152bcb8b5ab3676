Namespace Utilities

    ''' <summary>
    ''' A small window with a moving bar, shown while long work runs. Its Text is the title; the
    ''' window repaints through Update/Refresh, so it also works on a thread with no message loop.
    ''' </summary>
    Public Class ProgressBar

    End Class

End Namespace
