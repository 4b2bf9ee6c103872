' TEMPORARY scaffold: delete when the Tip of the Day and About forms land.
Public Class TipOfTheDayForm
Inherits Form
End Class
Public Class AboutBoxForm
Inherits Form
End Class
