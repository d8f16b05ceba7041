/*
 * Stand-in for the two KERNEL32.DLL INI calls that the forms declare (GetPrivateProfileStringA,
 * WritePrivateProfileStringA), which cannot be had outside Windows. Mono reaches this library
 * through the dllmap in src/App.config. The INI file itself is read and written by GLib's
 * GKeyFile. A '\' in the path is taken as '/', since the callers build PathName & "\data.ini".
 */
#include <glib.h>
#include <string.h>

static gchar *unix_path(const char *path)
{
    gchar *p = g_strdup(path);
    g_strdelimit(p, "\\", '/');
    return p;
}

/* Copies the value, or the default where the file, section or key is missing, into buf: cut to
 * size-1 characters, always ended by a null. Returns the number of characters copied. */
unsigned int GetPrivateProfileStringA(const char *section, const char *key, const char *def,
                                      char *buf, unsigned int size, const char *file)
{
    gchar *path = unix_path(file);
    GKeyFile *kf = g_key_file_new();
    gchar *value = NULL;
    const char *src;
    size_t len;

    if (g_key_file_load_from_file(kf, path, G_KEY_FILE_KEEP_COMMENTS, NULL))
        value = g_key_file_get_value(kf, section, key, NULL);
    src = value ? value : (def ? def : "");
    len = 0;
    if (size > 0) {
        len = strlen(src);
        if (len > size - 1)
            len = size - 1;
        memcpy(buf, src, len);
        buf[len] = '\0';
    }
    g_free(value);
    g_key_file_free(kf);
    g_free(path);
    return (unsigned int)len;
}

/* Sets section/key to value, creating the file, the section and the key as needed.
 * Returns non-zero on success. */
int WritePrivateProfileStringA(const char *section, const char *key, const char *value,
                               const char *file)
{
    gchar *path = unix_path(file);
    GKeyFile *kf = g_key_file_new();
    gboolean ok;

    g_key_file_load_from_file(kf, path, G_KEY_FILE_KEEP_COMMENTS, NULL);
    g_key_file_set_value(kf, section, key, value ? value : "");
    ok = g_key_file_save_to_file(kf, path, NULL);
    g_key_file_free(kf);
    g_free(path);
    return ok ? 1 : 0;
}
