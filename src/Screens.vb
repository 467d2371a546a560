' Stand-ins for the screens that the menu and the selection screens open (the games, the bonus
' clips, the how-to screen and the special screens). Their content is not in this source, so each
' is a plain, empty form; its callers only create it and show it.

Public Class Form4
    Inherits System.Windows.Forms.Form
End Class

Public Class Form28
    Inherits System.Windows.Forms.Form
End Class

Public Class Form2
    Inherits System.Windows.Forms.Form
End Class

Public Class Form19
    Inherits System.Windows.Forms.Form
End Class

Public Class Form16
    Inherits System.Windows.Forms.Form
End Class

Public Class Form20
    Inherits System.Windows.Forms.Form
End Class

Public Class Form26
    Inherits System.Windows.Forms.Form
End Class

Public Class Form25
    Inherits System.Windows.Forms.Form
End Class

Public Class Form32
    Inherits System.Windows.Forms.Form
End Class

Public Class Form33
    Inherits System.Windows.Forms.Form
End Class

Public Class Form34
    Inherits System.Windows.Forms.Form
End Class

Public Class Form37
    Inherits System.Windows.Forms.Form
End Class

Public Class Form48
    Inherits System.Windows.Forms.Form
End Class

Public Class Form7
    Inherits System.Windows.Forms.Form
End Class

Public Class Form8
    Inherits System.Windows.Forms.Form
End Class

Public Class Form18
    Inherits System.Windows.Forms.Form
End Class

Public Class Form14
    Inherits System.Windows.Forms.Form
End Class

Public Class Form21
    Inherits System.Windows.Forms.Form
End Class

Public Class Form30
    Inherits System.Windows.Forms.Form
End Class

Public Class Form36
    Inherits System.Windows.Forms.Form
End Class

Public Class Form35
    Inherits System.Windows.Forms.Form
End Class

Public Class Form39
    Inherits System.Windows.Forms.Form
End Class

Public Class Form23
    Inherits System.Windows.Forms.Form
End Class

Public Class Form49
    Inherits System.Windows.Forms.Form
End Class

Public Class Form41
    Inherits System.Windows.Forms.Form
End Class

Public Class Form42
    Inherits System.Windows.Forms.Form
End Class

Public Class Form43
    Inherits System.Windows.Forms.Form
End Class

Public Class Form44
    Inherits System.Windows.Forms.Form
End Class

Public Class Form45
    Inherits System.Windows.Forms.Form
End Class

Public Class Form50
    Inherits System.Windows.Forms.Form
End Class
