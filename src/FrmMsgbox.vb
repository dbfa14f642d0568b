' Fenêtre de message de MyMsgbox (FrmChrono.4.vb) : le texte dans Lb, un bouton pour fermer.
Public Class FrmMsgbox

End Class
