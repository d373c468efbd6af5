' Stand-in for the date picker of the dtpikerediter control library, which is not in the
' repository: it hands on to Windows Forms' DateTimePicker.
Namespace Global.dtpikerediter

    Public Class dtpickreditor
        Inherits DateTimePicker
    End Class

End Namespace
