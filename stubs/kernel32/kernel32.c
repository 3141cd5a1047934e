/*
 * Stand-in for the Windows profile functions of kernel32.dll (GetPrivateProfileStringA and
 * WritePrivateProfileStringA), built as libkernel32.so into the program folder so that the
 * Declare statements in src/IniFile.vb find it under Mono. It reads and writes the INI files
 * for real, as far as the program's callers need: section and key names match without regard to
 * case, a backslash in a path is a folder separator, and the bytes of names and values pass
 * through unchanged.
 */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>

typedef struct {
    char **zeilen;
    int anzahl;
} Datei;

static void pfad_umwandeln(const char *ein, char *aus, size_t groesse)
{
    size_t i;
    for (i = 0; ein[i] && i + 1 < groesse; i++)
        aus[i] = ein[i] == '\\' ? '/' : ein[i];
    aus[i] = 0;
}

static int datei_lesen(const char *pfad, Datei *d)
{
    char name[4096], *inhalt, *z;
    long laenge;
    FILE *f;

    d->zeilen = NULL;
    d->anzahl = 0;
    pfad_umwandeln(pfad, name, sizeof name);
    f = fopen(name, "rb");
    if (!f)
        return 0;
    fseek(f, 0, SEEK_END);
    laenge = ftell(f);
    fseek(f, 0, SEEK_SET);
    inhalt = malloc(laenge + 1);
    laenge = (long)fread(inhalt, 1, laenge, f);
    inhalt[laenge] = 0;
    fclose(f);
    d->zeilen = malloc(sizeof(char *) * (laenge + 2));
    for (z = inhalt; *z;) {
        char *ende = strchr(z, '\n');
        size_t n = ende ? (size_t)(ende - z) : strlen(z);
        char *zeile = malloc(n + 1);
        memcpy(zeile, z, n);
        zeile[n] = 0;
        if (n && zeile[n - 1] == '\r')
            zeile[n - 1] = 0;
        d->zeilen[d->anzahl++] = zeile;
        z += n + (ende ? 1 : 0);
    }
    free(inhalt);
    return 1;
}

static int datei_schreiben(const char *pfad, Datei *d)
{
    char name[4096];
    int i;
    FILE *f;

    pfad_umwandeln(pfad, name, sizeof name);
    f = fopen(name, "wb");
    if (!f)
        return 0;
    for (i = 0; i < d->anzahl; i++)
        fprintf(f, "%s\r\n", d->zeilen[i]);
    fclose(f);
    return 1;
}

static void datei_freigeben(Datei *d)
{
    int i;
    for (i = 0; i < d->anzahl; i++)
        free(d->zeilen[i]);
    free(d->zeilen);
}

/* Copies the trimmed text between a and b (exclusive) into aus. */
static void getrimmt(const char *a, const char *b, char *aus, size_t groesse)
{
    size_t n;
    while (a < b && (*a == ' ' || *a == '\t'))
        a++;
    while (b > a && (b[-1] == ' ' || b[-1] == '\t'))
        b--;
    n = (size_t)(b - a) < groesse - 1 ? (size_t)(b - a) : groesse - 1;
    memcpy(aus, a, n);
    aus[n] = 0;
}

/* The section name of a line "[name]" into name; 0 when the line is no section header. */
static int abschnitt(const char *zeile, char *name, size_t groesse)
{
    const char *a = zeile, *b;
    while (*a == ' ' || *a == '\t')
        a++;
    if (*a != '[' || !(b = strchr(a, ']')))
        return 0;
    getrimmt(a + 1, b, name, groesse);
    return 1;
}

/* The key of a line "key=value" with the value's start in *wert, or 0 for any other line. */
static int schluessel(const char *zeile, char *name, size_t groesse, const char **wert)
{
    const char *gleich = strchr(zeile, '=');
    char dummy[8];
    if (!gleich || abschnitt(zeile, dummy, sizeof dummy))
        return 0;
    getrimmt(zeile, gleich, name, groesse);
    *wert = gleich + 1;
    return 1;
}

/* Index of the header line of section, or -1. */
static int abschnitt_suchen(Datei *d, const char *section)
{
    char name[1024];
    int i;
    for (i = 0; i < d->anzahl; i++)
        if (abschnitt(d->zeilen[i], name, sizeof name) && strcasecmp(name, section) == 0)
            return i;
    return -1;
}

/* Index of the line after the last line of the section whose header is at kopf. */
static int abschnitt_ende(Datei *d, int kopf)
{
    char name[1024];
    int i = kopf + 1;
    while (i < d->anzahl && !abschnitt(d->zeilen[i], name, sizeof name))
        i++;
    return i;
}

/* Index of the line of key in the section whose header is at kopf, or -1. */
static int schluessel_suchen(Datei *d, int kopf, const char *key, const char **wert)
{
    char name[1024];
    int i, ende = abschnitt_ende(d, kopf);
    for (i = kopf + 1; i < ende; i++)
        if (schluessel(d->zeilen[i], name, sizeof name, wert) && strcasecmp(name, key) == 0)
            return i;
    return -1;
}

/* Counts characters, not bytes: a UTF-8 sequence from Mono is one character of the caller's text. */
static int zeichen(const char *text, size_t n)
{
    size_t i;
    int anzahl = 0;
    for (i = 0; i < n; i++)
        if (((unsigned char)text[i] & 0xC0) != 0x80)
            anzahl++;
    return anzahl;
}

int GetPrivateProfileStringA(const char *section, const char *key, const char *standard,
                             char *puffer, int groesse, const char *datei)
{
    Datei d;
    const char *wert;
    char text[32768];
    size_t n;
    int kopf;

    if (groesse <= 0)
        return 0;
    datei_lesen(datei, &d);
    if (section == NULL) {
        /* every section name, each ended by a null, and one more null after the last */
        char name[1024];
        size_t pos = 0;
        int i;
        for (i = 0; i < d.anzahl; i++) {
            if (!abschnitt(d.zeilen[i], name, sizeof name))
                continue;
            n = strlen(name);
            if (pos + n + 2 > (size_t)groesse)
                break;
            memcpy(puffer + pos, name, n + 1);
            pos += n + 1;
        }
        puffer[pos] = 0;
        if (pos + 1 < (size_t)groesse)
            puffer[pos + 1] = 0;
        datei_freigeben(&d);
        return zeichen(puffer, pos);
    }
    strncpy(text, standard ? standard : "", sizeof text - 1);
    text[sizeof text - 1] = 0;
    kopf = key ? abschnitt_suchen(&d, section) : -1;
    if (kopf >= 0 && schluessel_suchen(&d, kopf, key, &wert) >= 0)
        getrimmt(wert, wert + strlen(wert), text, sizeof text);
    datei_freigeben(&d);
    n = strlen(text);
    if (n > (size_t)groesse - 1)
        n = (size_t)groesse - 1;
    memcpy(puffer, text, n);
    puffer[n] = 0;
    return zeichen(puffer, n);
}

int WritePrivateProfileStringA(const char *section, const char *key, const char *wert,
                               const char *datei)
{
    Datei d;
    const char *alt;
    char *zeile;
    int kopf, pos, i, ok = 1, geaendert = 1;

    if (section == NULL)
        return 1;
    datei_lesen(datei, &d);
    kopf = abschnitt_suchen(&d, section);
    if (key == NULL) {
        /* removes the whole section */
        if (kopf >= 0) {
            int ende = abschnitt_ende(&d, kopf);
            for (i = kopf; i < ende; i++)
                free(d.zeilen[i]);
            memmove(d.zeilen + kopf, d.zeilen + ende, sizeof(char *) * (d.anzahl - ende));
            d.anzahl -= ende - kopf;
        } else
            geaendert = 0;
    } else if (kopf >= 0 && (pos = schluessel_suchen(&d, kopf, key, &alt)) >= 0) {
        free(d.zeilen[pos]);
        if (wert == NULL) {
            memmove(d.zeilen + pos, d.zeilen + pos + 1, sizeof(char *) * (d.anzahl - pos - 1));
            d.anzahl--;
        } else {
            d.zeilen[pos] = malloc(strlen(key) + strlen(wert) + 2);
            sprintf(d.zeilen[pos], "%s=%s", key, wert);
        }
    } else if (wert != NULL) {
        d.zeilen = realloc(d.zeilen, sizeof(char *) * (d.anzahl + 2));
        if (kopf < 0) {
            /* a new section goes to the end of the file */
            zeile = malloc(strlen(section) + 3);
            sprintf(zeile, "[%s]", section);
            d.zeilen[d.anzahl++] = zeile;
            pos = d.anzahl;
        } else {
            /* a new key follows the last line of its section that is not blank */
            pos = abschnitt_ende(&d, kopf);
            while (pos > kopf + 1 && d.zeilen[pos - 1][0] == 0)
                pos--;
        }
        zeile = malloc(strlen(key) + strlen(wert) + 2);
        sprintf(zeile, "%s=%s", key, wert);
        memmove(d.zeilen + pos + 1, d.zeilen + pos, sizeof(char *) * (d.anzahl - pos));
        d.zeilen[pos] = zeile;
        d.anzahl++;
    } else
        geaendert = 0;
    if (geaendert)
        ok = datei_schreiben(datei, &d);
    datei_freigeben(&d);
    return ok;
}
