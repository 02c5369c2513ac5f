namespace AxGARNETOR
{
    public delegate void __MYOCX_MouseDownEventHandler(object sender, __MYOCX_MouseDownEvent e);

    public delegate void __MYOCX_MouseUpEventHandler(object sender, __MYOCX_MouseUpEvent e);

    public delegate void __MYOCX_MouseDblClickEventHandler(object sender, __MYOCX_MouseDblClickEvent e);

    public delegate void __MYOCX_TextFindNextClickEventHandler(object sender, __MYOCX_TextFindNextClickEvent e);

    public delegate void __MYOCX_TextReplaceClickEventHandler(object sender, __MYOCX_TextReplaceClickEvent e);

    public class __MYOCX_MouseDownEvent
    {
        public short button;

        public int id;

        public __MYOCX_MouseDownEvent(short button, int id)
        {
            this.button = button;
            this.id = id;
        }
    }

    public class __MYOCX_MouseUpEvent
    {
        public short button;

        public int id;

        public __MYOCX_MouseUpEvent(short button, int id)
        {
            this.button = button;
            this.id = id;
        }
    }

    public class __MYOCX_MouseDblClickEvent
    {
        public short button;

        public int id;

        public __MYOCX_MouseDblClickEvent(short button, int id)
        {
            this.button = button;
            this.id = id;
        }
    }

    public class __MYOCX_TextFindNextClickEvent
    {
        public string sFindNext;

        public bool bDown;

        public bool bMatchCase;

        public bool bWholeWord;

        public __MYOCX_TextFindNextClickEvent(string sFindNext, bool bDown, bool bMatchCase, bool bWholeWord)
        {
            this.sFindNext = sFindNext;
            this.bDown = bDown;
            this.bMatchCase = bMatchCase;
            this.bWholeWord = bWholeWord;
        }
    }

    public class __MYOCX_TextReplaceClickEvent
    {
        public string sFindNext;

        public string sReplaceNext;

        public bool bReplaceAll;

        public bool bMatchCase;

        public bool bWholeWord;

        public __MYOCX_TextReplaceClickEvent(string sFindNext, string sReplaceNext, bool bReplaceAll, bool bMatchCase, bool bWholeWord)
        {
            this.sFindNext = sFindNext;
            this.sReplaceNext = sReplaceNext;
            this.bReplaceAll = bReplaceAll;
            this.bMatchCase = bMatchCase;
            this.bWholeWord = bWholeWord;
        }
    }
}
