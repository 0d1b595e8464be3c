Partial Class ultraconfig
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnClones As System.Windows.Forms.Button
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents btnFilterByController As System.Windows.Forms.Button
    Friend WithEvents btnUncheck As System.Windows.Forms.Button
    Friend WithEvents btnCheck As System.Windows.Forms.Button
End Class
