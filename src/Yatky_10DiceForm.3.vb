Partial Class Yatky_10DiceForm
    Inherits System.Windows.Forms.Form

End Class
