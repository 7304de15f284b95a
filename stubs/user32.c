/*
 * Stand-in for user32.dll, which can't be had here, nor the phone's main program that owns the
 * window that the settings program tells when it is done. It exports only FindWindowA and
 * PostMessageA. FindWindowA gives a handle for any non-empty title; PostMessageA writes one line
 * with the handle, the message number in hex and both parameters to standard error, or to the
 * file that USER32_POST_LOG names, so a run shows what the phone would receive.
 */
#include <stdio.h>
#include <stdlib.h>

void *FindWindowA(const char *class_name, const char *window_name)
{
    unsigned long hash = 5381;
    const char *p;

    (void)class_name;
    if (window_name == NULL || *window_name == '\0')
        return NULL;
    for (p = window_name; *p; p++)
        hash = hash * 33 + (unsigned char)*p;
    return (void *)((hash & 0xffffff) | 0x10000);
}

void *PostMessageA(void *hwnd, unsigned int msg, unsigned long wparam, long lparam)
{
    const char *path = getenv("USER32_POST_LOG");
    FILE *f = path && *path ? fopen(path, "a") : stderr;

    if (f == NULL)
        return NULL;
    fprintf(f, "PostMessage hwnd=%p msg=0x%04x wParam=%lu lParam=%ld\n", hwnd, msg, wparam, lparam);
    if (f != stderr)
        fclose(f);
    return (void *)1;
}
