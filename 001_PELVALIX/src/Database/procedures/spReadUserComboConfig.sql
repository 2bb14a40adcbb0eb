-- params: @uzivatel, @form, @combo_name
SELECT ACTIVEFILTERSTRING, FILTR FROM UZIVATEL_COMBO WHERE UZIVATEL = @uzivatel AND FORM = @form AND COMBO_NAME = @combo_name
