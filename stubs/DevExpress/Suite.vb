' Stand-in for the DevExpress control suite, built on System.Windows.Forms (see README).
