// Placeholder: the FX script lluvia.js is missing.
