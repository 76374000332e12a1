"""Makes a word list for the build from Debian's wfrench: accents removed, capitals, A-Z only,
2 to MAX letters, no repeats, one word a line ended by CR LF (the form ClsDictionnaire reads)."""
import re
import sys
import unicodedata

source, target, longest = sys.argv[1], sys.argv[2], int(sys.argv[3])
words = set()
with open(source, encoding="utf-8") as lines:
    for line in lines:
        word = "".join(c for c in unicodedata.normalize("NFD", line.strip()) if unicodedata.category(c) != "Mn").upper()
        if re.fullmatch("[A-Z]{2,%d}" % longest, word):
            words.add(word)
with open(target, "w", encoding="ascii", newline="") as out:
    out.write("".join(word + "\r\n" for word in sorted(words)))
