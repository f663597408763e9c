/* Stand-in for Windows' user32.dll: only HideCaret, which RE_Core calls to hide a text box's
   caret. There is no Windows caret under Mono, so it does nothing and reports success. */
int HideCaret(int hwnd)
{
    (void)hwnd;
    return 1;
}
