/* Stand-in for the two INI functions of Windows' kernel32.dll that Procedure.IniRead and
 * IniWrite declare. Mono maps "kernel32.dll" to this library through a dllmap in
 * DaneaToBman.exe.config; its Declare Auto passes every string as UTF-8 char*.
 * Build: gcc -shared -fPIC -o libprofilo_ini.so profilo_ini.c */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

static void pulisci(char *s) /* trims white space and the line end, in place */
{
    size_t n = strlen(s);
    while (n > 0 && isspace((unsigned char)s[n - 1])) s[--n] = '\0';
    size_t i = 0;
    while (isspace((unsigned char)s[i])) i++;
    memmove(s, s + i, n - i + 1);
}

/* Is the line "[section]"? */
static int e_sezione(const char *riga, const char *sezione)
{
    char copia[1024];
    snprintf(copia, sizeof copia, "%s", riga);
    pulisci(copia);
    size_t n = strlen(copia);
    if (n < 2 || copia[0] != '[' || copia[n - 1] != ']') return 0;
    copia[n - 1] = '\0';
    pulisci(copia + 1);
    return strcasecmp(copia + 1, sezione) == 0;
}

/* Is the line "key=value"? Then *valore points at the value. */
static int e_chiave(const char *riga, const char *chiave, const char **valore)
{
    const char *uguale = strchr(riga, '=');
    if (uguale == NULL) return 0;
    char nome[1024];
    snprintf(nome, sizeof nome, "%.*s", (int)(uguale - riga), riga);
    pulisci(nome);
    if (strcasecmp(nome, chiave) != 0) return 0;
    *valore = uguale + 1;
    return 1;
}

/* Copies the value of key in section, or the default, into buffer (nSize characters with the
 * terminator) and returns the count of characters copied. */
int GetPrivateProfileString(const char *sezione, const char *chiave, const char *predefinito,
                            char *buffer, int nSize, const char *file)
{
    char trovato[1024];
    snprintf(trovato, sizeof trovato, "%s", predefinito ? predefinito : "");
    FILE *f = fopen(file, "r");
    if (f != NULL) {
        char riga[1024];
        int dentro = 0;
        const char *valore;
        while (fgets(riga, sizeof riga, f) != NULL) {
            if (riga[strspn(riga, " \t")] == '[')
                dentro = e_sezione(riga, sezione);
            else if (dentro && e_chiave(riga, chiave, &valore)) {
                snprintf(trovato, sizeof trovato, "%s", valore);
                break;
            }
        }
        fclose(f);
    }
    pulisci(trovato);
    if (nSize <= 0) return 0;
    /* nSize counts characters: a UTF-8 character is never cut in two. */
    int caratteri = 0;
    size_t byte = 0;
    while (trovato[byte] != '\0' && caratteri < nSize - 1) {
        size_t lunghezza = 1;
        while ((trovato[byte + lunghezza] & 0xC0) == 0x80) lunghezza++;
        byte += lunghezza;
        caratteri++;
    }
    memcpy(buffer, trovato, byte);
    buffer[byte] = '\0';
    return caratteri;
}

/* Writes key=value in section: an existing key is replaced, a new key is added at the end of
 * its section, a new section at the end of the file, which is created when missing. Returns
 * nonzero on success. */
int WritePrivateProfileString(const char *sezione, const char *chiave, const char *valore, const char *file)
{
    char *testo = NULL;
    size_t lunghezza = 0;
    FILE *f = fopen(file, "r");
    if (f != NULL) {
        fseek(f, 0, SEEK_END);
        lunghezza = (size_t)ftell(f);
        rewind(f);
        testo = malloc(lunghezza + 1);
        lunghezza = fread(testo, 1, lunghezza, f);
        testo[lunghezza] = '\0';
        fclose(f);
    }
    f = fopen(file, "w");
    if (f == NULL) { free(testo); return 0; }

    int dentro = 0, scritto = 0;
    char *riga = testo;
    while (riga != NULL && *riga != '\0') {
        char *fine = strchr(riga, '\n');
        size_t n = fine ? (size_t)(fine - riga + 1) : strlen(riga);
        char copia[1024];
        snprintf(copia, sizeof copia, "%.*s", (int)n, riga);
        const char *vecchio;
        if (copia[strspn(copia, " \t")] == '[') {
            if (dentro && !scritto) { fprintf(f, "%s=%s\r\n", chiave, valore); scritto = 1; }
            dentro = e_sezione(copia, sezione);
        } else if (dentro && !scritto && e_chiave(copia, chiave, &vecchio)) {
            fprintf(f, "%s=%s\r\n", chiave, valore);
            scritto = 1;
            riga += n;
            continue;
        }
        fwrite(riga, 1, n, f);
        riga += n;
    }
    if (!scritto) {
        if (!dentro) fprintf(f, "%s[%s]\r\n", lunghezza > 0 && testo[lunghezza - 1] != '\n' ? "\r\n" : "", sezione);
        else if (lunghezza > 0 && testo[lunghezza - 1] != '\n') fprintf(f, "\r\n");
        fprintf(f, "%s=%s\r\n", chiave, valore);
    }
    free(testo);
    return fclose(f) == 0;
}
