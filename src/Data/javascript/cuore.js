// Placeholder: the FX script cuore.js is missing.
