/*
 * Stand-in for FlashWindowEx from the Windows user32.dll.
 *
 * The program flashes its window (Home.FlashForm) through FlashWindowEx in user32.dll,
 * which does not exist under Mono on Linux. Built as libuser32.so and put on
 * LD_LIBRARY_PATH, Mono's library probing finds it for DllImport("user32.dll")
 * ("user32.dll" -> "libuser32.so"). It flashes nothing and returns 0, which the Win32
 * function returns when the window was not active before the call.
 *
 * Build: gcc -shared -fPIC -O2 -o libuser32.so user32.c
 */

/* Same field order as FLASHWINFO in Home.13.vb; only read through a pointer here. */
struct flashwinfo {
    unsigned int cbSize;
    void *hwnd;
    unsigned int dwFlags;
    unsigned int uCount;
    unsigned int dwTimeout;
};

int FlashWindowEx(const struct flashwinfo *pfwi)
{
    (void)pfwi;
    return 0;
}
