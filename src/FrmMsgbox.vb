' Fenêtre de message de MyMsgbox (FrmChrono.SaisieEtResultats.vb) : le texte dans Lb, un bouton pour fermer.
Public Class FrmMsgbox

End Class
