''' <summary>
''' Shared Boolean flags grouped in fours per component, each group being a main flag and three
''' companion flags; being Shared, every value is process-wide, so a flag set anywhere is seen by
''' all readers.
''' </summary>
Public Class installinfo
    ''' <summary>
    ''' This field has no initializer, but a Visual Basic Boolean field defaults to False, so it
    ''' starts like the others.
    ''' </summary>
    Public Shared bookmark As Boolean

    Public Shared bookmarkdesktop As Boolean = False
    Public Shared bookmarkstartup As Boolean = False
    Public Shared bookmarktaskbar As Boolean = False

    Public Shared timetable As Boolean = False
    Public Shared timetabledesktop As Boolean = False
    Public Shared timetablestartup As Boolean = False
    Public Shared timetabletaskbar As Boolean = False

    Public Shared reminder As Boolean = False
    Public Shared reminderdesktop As Boolean = False
    Public Shared reminderstartup As Boolean = False
    Public Shared remindertaskbar As Boolean = False

    Public Shared calendar As Boolean = False
    Public Shared calendardesktop As Boolean = False
    Public Shared calendarstartup As Boolean = False
    Public Shared calendartaskbar As Boolean = False

    Public Shared word As Boolean = False
    Public Shared worddesktop As Boolean = False
    ''' <summary>
    ''' The word and photoviewer groups carry an assoc flag where the other groups carry a startup
    ''' flag.
    ''' </summary>
    Public Shared wordassoc As Boolean = False
    Public Shared wordtaskbar As Boolean = False

    Public Shared photoviewer As Boolean = False
    Public Shared photoviewerdesktop As Boolean = False
    Public Shared photoviewerassoc As Boolean = False
    Public Shared photoviewertaskbar As Boolean = False
End Class
