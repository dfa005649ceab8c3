Partial Class custForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents key16 As System.Windows.Forms.Label
    Friend WithEvents key15 As System.Windows.Forms.Label
    Friend WithEvents key14 As System.Windows.Forms.Label
    Friend WithEvents key10 As System.Windows.Forms.Label
    Friend WithEvents key9 As System.Windows.Forms.Label
    Friend WithEvents key2 As System.Windows.Forms.Label
    Friend WithEvents key22 As System.Windows.Forms.Label
    Friend WithEvents key3 As System.Windows.Forms.Label
    Friend WithEvents key24 As System.Windows.Forms.Label
    Friend WithEvents key26 As System.Windows.Forms.Label
    Friend WithEvents key21 As System.Windows.Forms.Label
    Friend WithEvents key8 As System.Windows.Forms.Label
    Friend WithEvents key25 As System.Windows.Forms.Label
    Friend WithEvents key7 As System.Windows.Forms.Label
    Friend WithEvents key20 As System.Windows.Forms.Label
    Friend WithEvents key6 As System.Windows.Forms.Label
    Friend WithEvents key4 As System.Windows.Forms.Label
    Friend WithEvents key19 As System.Windows.Forms.Label
    Friend WithEvents key18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents key1 As System.Windows.Forms.Label
    Friend WithEvents Spacekey1 As System.Windows.Forms.Label
    Friend WithEvents key5 As System.Windows.Forms.Label
    Friend WithEvents key17 As System.Windows.Forms.Label
    Friend WithEvents key23 As System.Windows.Forms.Label
    Friend WithEvents capskey As System.Windows.Forms.Label
    Friend WithEvents Nkey3 As System.Windows.Forms.Label
    Friend WithEvents Nkey2 As System.Windows.Forms.Label
    Friend WithEvents Nkey1 As System.Windows.Forms.Label
    Friend WithEvents Nkey6 As System.Windows.Forms.Label
    Friend WithEvents Nkey5 As System.Windows.Forms.Label
    Friend WithEvents Nkey4 As System.Windows.Forms.Label
    Friend WithEvents Nkey9 As System.Windows.Forms.Label
    Friend WithEvents Nkey8 As System.Windows.Forms.Label
End Class
