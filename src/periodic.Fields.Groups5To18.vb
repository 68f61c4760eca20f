' Holds one part of a partial Windows Forms class: a batch of Label fields, all Public and
' WithEvents, which are merged with the class's other partial declarations at compile time.
' Nothing here creates a Label, so each field stays Nothing until other code assigns it. Because
' the fields are WithEvents, any Handles clause in the class binds to whichever Label the field
' holds at the time, and assigning a new Label moves those handlers to it.
Partial Friend Class periodic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public on a Friend class still limits access to this assembly. Renaming or deleting any of
    ''' these fields causes a compile error in every Handles clause and reference that names it.
    ''' </summary>
    Public WithEvents rn As System.Windows.Forms.Label
    Public WithEvents at As System.Windows.Forms.Label
    Public WithEvents xe As System.Windows.Forms.Label
    Public WithEvents l As System.Windows.Forms.Label
    Public WithEvents kr As System.Windows.Forms.Label
    Public WithEvents br As System.Windows.Forms.Label
    Public WithEvents ar As System.Windows.Forms.Label
    Public WithEvents cl As System.Windows.Forms.Label
    Public WithEvents ne As System.Windows.Forms.Label
    Public WithEvents f As System.Windows.Forms.Label
    Public WithEvents po As System.Windows.Forms.Label
    Public WithEvents bi As System.Windows.Forms.Label
    Public WithEvents te As System.Windows.Forms.Label
    Public WithEvents sb As System.Windows.Forms.Label
    Public WithEvents se As System.Windows.Forms.Label
    ''' <summary>
    ''' As is a reserved word in Visual Basic, so a field cannot take that bare name without
    ''' brackets, and code must use the suffixed name.
    ''' </summary>
    Public WithEvents as_Renamed As System.Windows.Forms.Label
    Public WithEvents s As System.Windows.Forms.Label
    Public WithEvents p As System.Windows.Forms.Label
    Public WithEvents o As System.Windows.Forms.Label
    Public WithEvents n As System.Windows.Forms.Label
    Public WithEvents pb As System.Windows.Forms.Label
    Public WithEvents sn As System.Windows.Forms.Label
    Public WithEvents tI As System.Windows.Forms.Label
    Public WithEvents ge As System.Windows.Forms.Label
    ''' <summary>
    ''' In is likewise reserved, so any handler for this Label must name In_Renamed in its Handles
    ''' clause.
    ''' </summary>
    Public WithEvents In_Renamed As System.Windows.Forms.Label
    Public WithEvents si As System.Windows.Forms.Label
    Public WithEvents ga As System.Windows.Forms.Label
    Public WithEvents c As System.Windows.Forms.Label
    Public WithEvents aI As System.Windows.Forms.Label
    Public WithEvents fr As System.Windows.Forms.Label
    Public WithEvents une As System.Windows.Forms.Label
    Public WithEvents uno As System.Windows.Forms.Label
    Public WithEvents hg As System.Windows.Forms.Label
    Public WithEvents au As System.Windows.Forms.Label
    Public WithEvents cd As System.Windows.Forms.Label
    Public WithEvents ag As System.Windows.Forms.Label
    Public WithEvents zn As System.Windows.Forms.Label
    Public WithEvents cu As System.Windows.Forms.Label
    Public WithEvents uns As System.Windows.Forms.Label
    Public WithEvents unh As System.Windows.Forms.Label
    Public WithEvents pt As System.Windows.Forms.Label
    Public WithEvents ir As System.Windows.Forms.Label
    Public WithEvents pd As System.Windows.Forms.Label
    Public WithEvents rh As System.Windows.Forms.Label
    Public WithEvents ni As System.Windows.Forms.Label
    Public WithEvents co As System.Windows.Forms.Label
    Public WithEvents unp As System.Windows.Forms.Label
    Public WithEvents os As System.Windows.Forms.Label
    Public WithEvents re As System.Windows.Forms.Label
    Public WithEvents ru As System.Windows.Forms.Label
    Public WithEvents tc As System.Windows.Forms.Label
    Public WithEvents fe As System.Windows.Forms.Label
    Public WithEvents mn As System.Windows.Forms.Label
    Public WithEvents w As System.Windows.Forms.Label
    Public WithEvents ta As System.Windows.Forms.Label
    Public WithEvents mo As System.Windows.Forms.Label
    Public WithEvents nb As System.Windows.Forms.Label
    Public WithEvents cr As System.Windows.Forms.Label
    Public WithEvents v As System.Windows.Forms.Label
    ''' <summary>
    ''' A new field added after this one also needs a Label assigned to it elsewhere. Otherwise it
    ''' stays Nothing, and handlers bound through it never fire.
    ''' </summary>
    Public WithEvents unq As System.Windows.Forms.Label
End Class
