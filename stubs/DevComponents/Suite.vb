' Stand-in for the DevComponents control suite, built on System.Windows.Forms (see README).
