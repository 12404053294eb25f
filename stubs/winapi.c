/* Stand-in for the Windows calls that TOPMENTAL declares: kernel32's GetPrivateProfileStringA,
   WritePrivateProfileStringA and Sleep, and user32's BlockInput. The build compiles it into
   libkernel32.so and libuser32.so beside the exe, where Mono looks for them. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <time.h>

static char *trim(char *s)
{
    char *e;
    while (isspace((unsigned char)*s)) s++;
    e = s + strlen(s);
    while (e > s && isspace((unsigned char)e[-1])) *--e = 0;
    return s;
}

/* 1 when the line is "[name]", whose name, trimmed, is then matched with wanted. */
static int header(const char *line, const char *wanted, int *matches)
{
    char copy[1024], *end;
    snprintf(copy, sizeof copy, "%s", line);
    char *p = trim(copy);
    if (*p != '[' || !(end = strchr(p, ']'))) return 0;
    *end = 0;
    *matches = !strcasecmp(trim(p + 1), wanted);
    return 1;
}

/* The value of "key = value" when the line's key, trimmed, is wanted, else NULL. */
static char *entry(char *copy, const char *wanted)
{
    char *eq = strchr(copy, '=');
    if (!eq) return NULL;
    *eq = 0;
    return strcasecmp(trim(copy), wanted) ? NULL : trim(eq + 1);
}

static char *read_all(const char *file)
{
    FILE *f = fopen(file, "rb");
    long n = 0;
    char *text;
    if (f && !fseek(f, 0, SEEK_END)) { n = ftell(f); rewind(f); }
    text = calloc(n + 1, 1);
    if (f) { n = fread(text, 1, n, f); fclose(f); }
    return text;
}

int GetPrivateProfileStringA(const char *app, const char *key, const char *def, char *buf,
                             int size, const char *file)
{
    char wapp[1024], wkey[1024], copy[32768], *text = read_all(file), *line, *value = NULL;
    int in = 0, n;
    snprintf(wapp, sizeof wapp, "%s", app);
    snprintf(wkey, sizeof wkey, "%s", key);
    app = trim(wapp);
    key = trim(wkey);
    for (line = strtok(text, "\r\n"); line && !value; line = strtok(NULL, "\r\n")) {
        if (header(line, app, &in) || !in) continue;
        snprintf(copy, sizeof copy, "%s", line);
        value = entry(copy, key);
    }
    if (!value) value = (char *)(def ? def : "");
    n = (int)strlen(value);
    if (n > size - 1) n = size - 1;
    if (n > 0) memcpy(buf, value, n);
    if (size > 0) buf[n] = 0;
    free(text);
    return n;
}

int WritePrivateProfileStringA(const char *app, const char *key, const char *val, const char *file)
{
    char wapp[1024], wkey[1024], copy[32768], *text = read_all(file), *line, *next;
    int in = 0, done = 0;
    FILE *out = fopen(file, "wb");
    if (!out) { free(text); return 0; }
    snprintf(wapp, sizeof wapp, "%s", app);
    snprintf(wkey, sizeof wkey, "%s", key);
    app = trim(wapp);
    key = trim(wkey);
    for (line = text; *line; line = next) {
        int was = in;
        next = line + strcspn(line, "\n");
        if (*next) *next++ = 0;
        snprintf(copy, sizeof copy, "%s", line);
        if (header(line, app, &in)) {
            /* The key is missing from its section: it goes at the section's end. */
            if (was && !done) done = fprintf(out, "%s=%s\n", key, val);
        } else if (in && !done && entry(copy, key)) {
            done = fprintf(out, "%s=%s\n", key, val);
            continue;
        }
        fprintf(out, "%s\n", line);
    }
    if (!done && !in) fprintf(out, "[%s]\n", app);
    if (!done) fprintf(out, "%s=%s\n", key, val);
    fclose(out);
    free(text);
    return 1;
}

void Sleep(unsigned int milliseconds)
{
    struct timespec t = { milliseconds / 1000, (milliseconds % 1000) * 1000000 };
    nanosleep(&t, NULL);
}

/* There is no input device here to hold: it blocks nothing and says it succeeded. */
int BlockInput(int block)
{
    (void)block;
    return 1;
}
