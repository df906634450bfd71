/*
 * Stand-in for the two INI calls of Windows' kernel32 that ComArea declares
 * (GetPrivateProfileStringA, WritePrivateProfileStringA), which Linux lacks.
 * Built as libkernel32.so beside LogicSiki.exe, where Mono finds it for
 * Lib "kernel32". Reading and writing the file is handed on to GLib's GKeyFile.
 */
#include <glib.h>
#include <string.h>

static GKeyFile *load(const char *file)
{
    GKeyFile *kf = g_key_file_new();
    g_key_file_load_from_file(kf, file, G_KEY_FILE_KEEP_COMMENTS, NULL);
    return kf;
}

/* Copies the value of key in section, or else the default less its trailing
 * blanks, into buf of size chars, cut to fit and ended with a NUL; returns the
 * count of chars copied, the NUL left out. */
int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                             char *buf, int size, const char *file)
{
    GKeyFile *kf = load(file);
    gchar *val = g_key_file_get_value(kf, section, key, NULL);
    const char *src = val ? val : (def ? def : "");
    size_t n = strlen(src);
    if (!val)
        while (n > 0 && src[n - 1] == ' ')
            n--;
    if (n > (size_t)size - 1)
        n = size - 1;
    memcpy(buf, src, n);
    buf[n] = '\0';
    g_free(val);
    g_key_file_free(kf);
    return (int)n;
}

/* Sets key in section to value and saves the file; returns 0 on failure. */
int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    GKeyFile *kf = load(file);
    g_key_file_set_value(kf, section, key, value);
    gboolean ok = g_key_file_save_to_file(kf, file, NULL);
    g_key_file_free(kf);
    return ok ? 1 : 0;
}
