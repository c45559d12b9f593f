#!/usr/bin/env bash
# Copies the dice pictures to the names the program opens: each name is the whole Windows path
# that the code names, backslashes included, which Mono finds in the current folder.
# Usage: bash pictures.sh FOLDER   (the folder the program or the tests run from)
set -e
here=$(dirname "$0")
folder=$(grep -o -m1 '"C:\\[^"]*\\dice\\"' "$here/src/frmDice2.RollExitColour.vb" | tr -d '"')
for f in "$here"/src/images/dice/*; do
    cp "$f" "$1/$folder$(basename "$f")"
done
