' Stand-in for the FarPoint control suite, built on System.Windows.Forms (see README).
